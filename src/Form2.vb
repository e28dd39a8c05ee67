Public Class Form2

    Dim rampcounter As String
    Dim rampcuter As String
    Dim cpucuter As String
    Dim ramcounter As String
    Dim cadena As String
    Dim extraer As String
    Dim extraersys As String

    Dim ramcuter As String

    Dim cpucountermath As String

    Private Sub refreshtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles refreshtimer.Tick

        rarram.Text = My.Computer.Info.TotalPhysicalMemory

        RAMU.Text = RAMcount.NextValue & " MB"

        osnamelbl.Text = My.Computer.Info.OSFullName
        osplatformlbl.Text = My.Computer.Info.OSPlatform
        osversionlbl.Text = My.Computer.Info.OSVersion

        cadena = osnamelbl.Text

        ramcounter = rarram.Text

        ' The 20-character prefix is matched against names like "Microsoft Windows 10", the
        ' 19-character one against "Microsoft Windows 7".
        extraer = Mid(cadena, 1, 20)
        extraersys = Mid(cadena, 1, 19)


        ' Divides the byte count by 1024 * 1024, so 8589934592 bytes shows as "8192 MB".
        ramcuter = ramcounter \ 1048576


        compilertext.Text = extraer
        compilertext2.Text = extraersys

        RAMT.Text = ramcuter & " MB"

        ' The first read of this counter returns 0; later ticks give usage since the previous
        ' read.
        mathcpu.Text = CPUcount.NextValue

        unprofileram.Text = RAMPcount.NextValue

        rampcounter = unprofileram.Text

        cpucountermath = mathcpu.Text


        ' Keeps only the whole part of the value, so "37.51" shows as "37".
        cpucuter = Int(cpucountermath)

        rampcuter = Int(rampcounter)

        cpulbl.Text = cpucuter & " %"

        RAMP.Text = rampcuter & " %"

        ' The OS does not change while the program runs, so its picture is loaded once rather than
        ' on every tick; with no match, none is shown.
        If PicOS.Image IsNot Nothing Then Exit Sub
        Try

            If compilertext.Text = "Microsoft Windows XP" Then


                PicOS.Image = My.Resources.POSXP


            End If

            If compilertext2.Text = "Microsoft Windows 7" Then

                PicOS.Image = My.Resources.POSWIN7

            End If

            If compilertext2.Text = "Microsoft Windows 8" Then

                PicOS.Image = My.Resources.POSWIN8

            End If


            If Mid(cadena, 1, 21) = "Microsoft Windows 8.1" Then

                PicOS.Image = My.Resources.POSWIN81

            End If


            If compilertext.Text = "Microsoft Windows 10" Then

                PicOS.Image = My.Resources.POSWIN10

            End If

            If compilertext.Text = "Microsoft Windows 11" Then

                PicOS.Image = My.Resources.POSWIN11

            End If

        Catch ex As Exception

        End Try

    End Sub

End Class
