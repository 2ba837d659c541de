Public Class Form1Tests

    <Fact>
    Public Sub Start_MinuExeKeepsRunning()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Minu.exe")
        Using minu = Process.Start("mono", """" & exe & """")
            Try
                Assert.False(minu.WaitForExit(4000), "Minu.exe ended at once")
            Finally
                If Not minu.HasExited Then minu.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Beenden_ClosesForm1()
        Dim form = New Form1()
        form.Show()
        form.BeendenToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub InVordergrund_AnSetsTopMost_AusClearsIt()
        Using form = New Form1()
            form.Show()
            form.AnToolStripMenuItem.PerformClick()
            Assert.True(form.TopMost)
            form.AusToolStripMenuItem.PerformClick()
            Assert.False(form.TopMost)
        End Using
    End Sub

    <Fact>
    Public Sub Maximieren_AnMaximizes_AusRestores()
        Using form = New Form1()
            form.Show()
            form.AnToolStripMenuItem1.PerformClick()
            Assert.Equal(FormWindowState.Maximized, form.WindowState)
            form.AusToolStripMenuItem1.PerformClick()
            Assert.Equal(FormWindowState.Normal, form.WindowState)
        End Using
    End Sub
End Class
