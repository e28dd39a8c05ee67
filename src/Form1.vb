''' <summary>
''' Maps each menu item to an external command launched through Shell: hibernation settings,
''' shutdown, restart, logoff, hibernate, three memory-cleaning levels, and showing a second form.
''' Shell does not wait by default, so each handler returns at once and never learns whether its
''' command succeeded.
''' </summary>
Public Class Form1

    Private Sub ActivarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActivarToolStripMenuItem.Click
        ' The menu text marks this as an admin action, so it needs an elevated process to take effect.
        Shell("powercfg.exe /hibernate on", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub DesactivarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DesactivarToolStripMenuItem.Click
        ' While hibernation is off, the Hibernar item's shutdown /h cannot hibernate.
        Shell("powercfg.exe /hibernate off", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub ApagarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApagarToolStripMenuItem.Click
        ' A zero timeout leaves no grace period, so other programs' unsaved work can be lost; the
        ' restart item behaves the same.
        Shell("shutdown /s /t 0", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub ReiniciarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReiniciarToolStripMenuItem.Click
        Shell("shutdown /r /t 0", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub CerrarSeccionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CerrarSeccionToolStripMenuItem.Click
        Shell("shutdown /l", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub HibernarToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HibernarToolStripMenuItem1.Click
        Shell("shutdown /h", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub LimpiezaNormalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LimpiezaNormalToolStripMenuItem.Click
        ' The tool name is relative, so it must be found through the working directory or PATH.
        ' Neither launch is awaited, so the two runs may overlap.
        Shell("EmptyStandbyList.exe modifiedpagelist", AppWinStyle.MinimizedFocus)
        Shell("EmptyStandbyList.exe standbylist", AppWinStyle.MinimizedFocus)

    End Sub

    Private Sub LimpiezaAvanzadaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LimpiezaAvanzadaToolStripMenuItem.Click
        Shell("EmptyStandbyList.exe workingsets", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub LimpiezaCompletaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LimpiezaCompletaToolStripMenuItem.Click
        ' Chains the advanced and normal steps, with the same overlap.
        Shell("EmptyStandbyList.exe workingsets", AppWinStyle.MinimizedFocus)
        Shell("EmptyStandbyList.exe modifiedpagelist", AppWinStyle.MinimizedFocus)
        Shell("EmptyStandbyList.exe standbylist", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub InfoPcToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoPcToolStripMenuItem.Click
        ' Uses Form2's default instance, so repeated clicks show one window.
        Form2.Visible = True
    End Sub
End Class
