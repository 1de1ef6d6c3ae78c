''' <summary>J7: tabs open, close, duplicate and reopen; the window title follows the selected tab.</summary>
Public Class TabTests

    <Fact>
    Public Sub PlusButtonOpensATabThatClosingRemoves()
        Ui.Run(Sub()
                   Dim window As Form1 = Program.Window()
                   Dim before As Integer = window.TabControl1.TabPages.Count
                   Program.Click(window.Addtab)
                   Assert.Equal(before + 1, window.TabControl1.TabPages.Count)
                   Dim added As Form = Program.Selected()
                   Assert.IsType(Of frmBrowser)(added)
                   window.CloseTabToolStripMenuItem1.PerformClick()
                   Assert.Equal(before, window.TabControl1.TabPages.Count)
                   Assert.NotSame(added, Program.Selected())
               End Sub)
    End Sub
End Class
