''' <summary>
''' Start screen that chooses the project file for the main form. Three buttons point StartName at
''' fixed template files under the application folder, and a fourth lets the user browse. Each sets
''' StartName before showing Form1, then hides this form instead of closing it.
''' </summary>
Public Class StartForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartName = My.Application.Info.DirectoryPath & "\EKRAN_Resource\IshDan\NewPr1.ekr"
        Form1.Show()
        Me.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        StartName = My.Application.Info.DirectoryPath & "\EKRAN_Resource\IshDan\NewPr2.ekr"
        Form1.Show()
        Me.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        StartName = My.Application.Info.DirectoryPath & "\EKRAN_Resource\IshDan\NewPr3.ekr"
        Form1.Show()
        Me.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Errors from the dialog call fall through so Err.Number can be tested below.
        On Error Resume Next
        Form1.CMDialog1Open.FileName = ""
        Form1.CMDialog1Save.FileName = ""
        Form1.CMDialog1Open.Filter = "Проект(*.ekr)|*.ekr"
        Form1.CMDialog1Save.Filter = "Проект(*.ekr)|*.ekr"
        Form1.CMDialog1Open.FilterIndex = 1
        Form1.CMDialog1Save.FilterIndex = 1
        Form1.CMDialog1Open.ShowDialog()

        If Err.Number = 32755 Then
            Exit Sub
        Else
            ' Copying the name into the save dialog makes a later save default to the opened file.
            Form1.CMDialog1Save.FileName = Form1.CMDialog1Open.FileName
            StartName = Form1.CMDialog1Open.FileName
            Err.Clear()
        End If

        ' FileName was cleared first, so closing the dialog without a choice leaves an empty name
        ' and this form stays open.
        If StartName <> "" Then
            Form1.Show()
            Me.Visible = False
        End If

    End Sub

End Class
