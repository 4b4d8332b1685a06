Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' StartName is the template or the project chosen on the start form.
        OpenFileProc(StartName)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        CMDialog1Save.Filter = "Проект(*.ekr)|*.ekr"
        CMDialog1Save.FilterIndex = 1
        If CMDialog1Save.ShowDialog() = Windows.Forms.DialogResult.OK Then
            SaveFileProc(CMDialog1Save.FileName)
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        VidShemi = Combo2.SelectedIndex + 1
        is2 = VidShemi
        is6 = Combo6.SelectedIndex + 1
        PromFileForInput = "c:\IshDan.txt"
        SaveFileProc(PromFileForInput)
        ' Расчетная программа пишет файлы результатов, которые читают Rez2 и Rez3.
        Shell(My.Application.Info.DirectoryPath & "\Raschet.exe " & PromFileForInput, AppWinStyle.Hide, True)
        ' Открытая форма результатов закрывается, чтобы новая прочла новые файлы.
        If VidRas = 3 Then
            Rez3.Close()
            Rez3.Show()
        Else
            Rez2.Close()
            Rez2.Show()
        End If
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' StartForm is only hidden; closing the main form ends the program.
        StartForm.Close()
    End Sub

End Class
