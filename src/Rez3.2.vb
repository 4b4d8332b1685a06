' Rez3 is a form whose toolbar button writes the current data into a Word report. The button
' copies a picture to a fixed path and writes 42 of Form1's input values to one text file. It then
' asks for a .doc path and writes 35 of this form's text boxes to a second text file. Next it
' attaches to or starts Word, opens the chosen document or creates it from a template, and runs a
' sequence of macros chosen by is2 and is6. All three temporary files are deleted at the end,
' whether it succeeds or fails.
Partial Friend Class Rez3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These six fields are declared WithEvents so Handles clauses can bind to them; the handler
    ''' below reads Form1's Text28 to Text33, not these.
    ''' </summary>
    Friend WithEvents Text28 As System.Windows.Forms.TextBox
    Friend WithEvents Text29 As System.Windows.Forms.TextBox
    Friend WithEvents Text30 As System.Windows.Forms.TextBox
    Friend WithEvents Text31 As System.Windows.Forms.TextBox
    Friend WithEvents Text32 As System.Windows.Forms.TextBox
    Friend WithEvents Text33 As System.Windows.Forms.TextBox

    'Обработка события Click для пункта меню
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim I As Short


        ' No error handler is active yet, so a missing Label.jpg or a c:\ that cannot be written
        ' raises an exception out of the handler.
        FileCopy(My.Application.Info.DirectoryPath() & "\EKRAN_Resource\" & "Label.jpg", "c:\эдс2.jpg")

        ' FreeFile gives an unused file number, so this handle cannot clash with another open
        ' file.
        I = FreeFile()

        ' Output mode creates or truncates the file; each value takes one line, and the order of
        ' the PrintLine calls fixes which value sits on which line.
        FileOpen(I, "c:\PromWordVvod.txt", OpenMode.Output)
        '1
        PrintLine(I, Form1.Text36.Text)
        '2
        PrintLine(I, Form1.Text35.Text)
        '3
        PrintLine(I, Form1.Combo2.Text)
        '4
        PrintLine(I, Form1.Text23.Text)
        '5
        PrintLine(I, Form1.Combo4.Text)
        '6
        PrintLine(I, Form1.Text1.Text)
        '7
        PrintLine(I, Form1.Text2.Text)
        '8
        PrintLine(I, Form1.Text3.Text)
        '9
        PrintLine(I, Form1.Combo5.Text)
        '10
        PrintLine(I, Form1.Text4.Text)
        '11
        PrintLine(I, Form1.Text5.Text)
        '12
        PrintLine(I, Form1.Text6.Text)
        '13
        PrintLine(I, Form1.Text7.Text)
        '14
        PrintLine(I, Form1.Text8.Text)
        '15
        PrintLine(I, Form1.Text9.Text)
        '16
        PrintLine(I, Form1.Text10.Text)
        '17
        PrintLine(I, Form1.Text11.Text)
        '18
        PrintLine(I, Form1.Combo7.Text)
        '19
        PrintLine(I, Form1.Text12.Text)
        '20
        PrintLine(I, Form1.Combo8.Text)
        '21
        PrintLine(I, Form1.Text13.Text)
        '22
        PrintLine(I, Form1.Combo9.Text)
        '23
        PrintLine(I, Form1.Text14.Text)
        '24
        PrintLine(I, Form1.Text15.Text)
        '25
        PrintLine(I, Form1.Text16.Text)
        '26
        PrintLine(I, Form1.Text17.Text)
        '27
        PrintLine(I, Form1.Text18.Text)
        '28
        PrintLine(I, Form1.Text19.Text)
        '29
        PrintLine(I, Form1.Text20.Text)
        '30
        PrintLine(I, Form1.Text21.Text)
        '31
        PrintLine(I, Form1.Text25.Text)
        '32
        PrintLine(I, Form1.Text26.Text)
        '33
        PrintLine(I, Form1.Text27.Text)
        '34
        PrintLine(I, Form1.Text28.Text)
        '35
        PrintLine(I, Form1.Text29.Text)
        '36
        PrintLine(I, Form1.Text30.Text)
        '37
        PrintLine(I, Form1.Text31.Text)
        '38
        PrintLine(I, Form1.Text32.Text)
        '39
        PrintLine(I, Form1.Text22.Text)
        '40
        PrintLine(I, Form1.Text24.Text)
        '41
        PrintLine(I, Form1.Text33.Text)
        '42
        PrintLine(I, Form1.Text34.Text)
        ' Closing here flushes the file completely to disk before the dialog opens.
        FileClose(I)
        'вывод на печать
        On Error Resume Next
        ' From here on a failing statement is skipped and its error stays in Err, which is why
        ' later steps test Err().Number.
        Form1.CMDialog1Save.FileName = ""

        Form1.CMDialog1Save.Filter = "Документ(*.doc)|*.doc"
        Form1.CMDialog1Save.FilterIndex = 1
        ' The dialog's result is ignored; a cancel is detected instead by the file name, which
        ' stays empty because it was cleared just before.
        Form1.CMDialog1Save.ShowDialog()
        Dim file3 As String
        file3 = Form1.CMDialog1Save.FileName
        ' An empty name means no report: the picture and the first text file are removed, and the
        ' second text file is never written.
        If file3 = "" Then
            Kill("c:\эдс2.jpg")
            Kill("c:\PromWordVvod.txt")
            Exit Sub
            ' exit sub отменяет проверку ошибок!
        End If

        I = FreeFile()

        ' The 35 lines are not in numeric order of the boxes: Text22 is followed by Text39 to
        ' Text43, then Text34 to Text38, then Text50, Text49 and Text51.
        FileOpen(I, "c:\PromWordVivod.txt", OpenMode.Output)
        '1
        PrintLine(I, Text1.Text)
        '2
        PrintLine(I, Text2.Text)
        '3
        PrintLine(I, Text3.Text)
        '4
        PrintLine(I, Text4.Text)
        '5
        PrintLine(I, Text5.Text)
        '6
        PrintLine(I, Text6.Text)
        '7
        PrintLine(I, Text7.Text)
        '8
        PrintLine(I, Text8.Text)
        '9
        PrintLine(I, Text9.Text)
        '10
        PrintLine(I, Text10.Text)
        '11
        PrintLine(I, Text11.Text)
        '12
        PrintLine(I, Text12.Text)
        '13
        PrintLine(I, Text13.Text)
        '14
        PrintLine(I, Text14.Text)
        '15
        PrintLine(I, Text15.Text)
        '16
        PrintLine(I, Text16.Text)
        '17
        PrintLine(I, Text17.Text)
        '18
        PrintLine(I, Text18.Text)
        '19
        PrintLine(I, Text19.Text)
        '20
        PrintLine(I, Text20.Text)
        '21
        PrintLine(I, Text21.Text)
        '22
        PrintLine(I, Text22.Text)
        '23
        PrintLine(I, Text39.Text)
        '24
        PrintLine(I, Text40.Text)
        '25
        PrintLine(I, Text41.Text)
        '26
        PrintLine(I, Text42.Text)
        '27
        PrintLine(I, Text43.Text)
        '28
        PrintLine(I, Text34.Text)
        '29
        PrintLine(I, Text35.Text)
        '30
        PrintLine(I, Text36.Text)
        '31
        PrintLine(I, Text37.Text)
        '32
        PrintLine(I, Text38.Text)
        '33
        PrintLine(I, Text50.Text)
        '34
        PrintLine(I, Text49.Text)
        '35
        PrintLine(I, Text51.Text)

        FileClose(I)

        ' An On Error statement also resets Err, so an error left over from the file writes cannot
        ' trigger the Word check below.
        On Error Resume Next
        ' With no path, GetObject attaches to a Word that is already running; if none is running
        ' it fails, and CreateObject starts a new one.
        objWord = GetObject(, "Word.Application")
        If Err().Number Then
            Err().Clear()
            objWord = CreateObject("Word.Application")
            If Err().Number Then GoTo OshibkaWord
        End If
        objWord.Visible = True

        ' Dir returns an empty string for a missing file. An existing document is opened and its
        ' whole content is cut, leaving it empty; a new path gets a document made from the
        ' template and saved at once under that name.
        If UCase(Dir(file3)) <> "" Then
            objWord.Documents.Open(Filename:=file3)
            objWord.Selection.WholeStory()
            objWord.Selection.Cut()

        Else
            objWord.Documents.Add(Template:=(My.Application.Info.DirectoryPath() & "\EKRAN_Resource\" & "EKRAN.dot"))
            objWord.ActiveDocument.SaveAs(Filename:=file3)


        End If
        ' A document that could not be opened, made or saved leaves nothing for the macros.
        If Err().Number Then GoTo OshibkaWord
        AppActivate("Microsoft Word")

        ' Any error from AppActivate, such as no window with that title, is discarded here so it
        ' does not count as a failure.
        Err().Clear()
        ' These four macros run for every report, in this order, on the active document; a macro
        ' that fails is skipped and the next one still runs.
        objWord.run(macroname:="макрос15") ' - самое последнее и настоящее
        objWord.run(macroname:="макрос17")
        objWord.run(macroname:="макрос18")
        objWord.run(macroname:="макрос19")

        ' Only the values 1, 2 and 3 add macros. For example, is2 = 2 runs macros 20, 22, 1 and
        ' 24, while is2 = 0 adds none.
        If is2 = 1 Then
            objWord.run(macroname:="макрос22")
            objWord.run(macroname:="макрос1")
        End If
        If is2 = 2 Then
            objWord.run(macroname:="макрос20")
            objWord.run(macroname:="макрос22")
            objWord.run(macroname:="макрос1")
            objWord.run(macroname:="макрос24")
        End If
        If is2 = 3 Then
            objWord.run(macroname:="макрос20")
            objWord.run(macroname:="макрос21")
            objWord.run(macroname:="макрос22")
            objWord.run(macroname:="макрос1")
            objWord.run(macroname:="макрос25")
        End If

        ' Only is6 = 1 selects macro 3; any other value, including 0, runs macro 4.
        If is6 = 1 Then
            objWord.run(macroname:="макрос3")
        Else
            objWord.run(macroname:="макрос4")
        End If



OshibkaWord:
        ' Word could not be started, the document not opened or saved, or a macro failed.
        If Err().Number Then MsgBox("Отчет не сохранен: " & Err().Description, MsgBoxStyle.Critical)
        ' The temporary files are removed only after every macro has run or Word has failed. The picture and both
        ' text files were written for the document, so they must outlive the macro calls.
        Kill("c:\эдс2.jpg")

        ' Under Resume Next, a Kill that fails is skipped, so each file is tried independently.
        Kill("c:\PromWordVvod.txt")
        Kill("c:\PromWordVivod.txt")
        ' Clearing Err leaves no error from the deletions behind for the message check or the
        ' caller.
        Err().Clear()

    End Sub
End Class
