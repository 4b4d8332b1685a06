' Handles one toolbar click that feeds a Word report: it copies a label image to drive C, writes
' the main form's fields to one text file, asks for a .doc path, then writes this form's fields to
' a second text file. It then drives Word through late-bound COM, opening and emptying that
' document or creating it from the bundled template, and runs named macros. The set of macros
' depends on is2 and is6. Both text files and the image are created before Word is touched and
' deleted only after the last macro, so they exist during every macro call.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Rez2
	Inherits System.Windows.Forms.Form
	
	
	Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
		' Held as Object so that, with Option Strict Off, it can be compared to "" and passed to
		' Dir and to Word's named arguments without casts.
		Dim cc As Object
		Dim fileNum As Short
		' This runs before On Error Resume Next, so a missing source image raises an unhandled
		' exception here, before any text file is written.
		FileCopy(My.Application.Info.DirectoryPath & "\EKRAN_Resource\Label.jpg", "c:\эдс2.jpg")
		
		fileNum = FreeFile
		' OpenMode.Output creates the file, or truncates it if it already exists.
		FileOpen(fileNum, "c:\PromWordVvod.txt", OpenMode.Output)
		
		' Each PrintLine writes one field per line, 42 lines in all. The line position is the
		' file's layout, so inserting or reordering a field shifts every later line. The order is
		' not numeric; for example, Text22 and Text24 come after Text32.
		PrintLine(fileNum, Form1.Text36.Text)
		PrintLine(fileNum, Form1.Text35.Text)
        PrintLine(fileNum, Form1.Combo2.Text)
		PrintLine(fileNum, Form1.Text23.Text)
        PrintLine(fileNum, Form1.Combo4.Text)
        PrintLine(fileNum, Form1.Text1.Text)
        PrintLine(fileNum, Form1.Text2.Text)
        PrintLine(fileNum, Form1.Text3.Text)
        PrintLine(fileNum, Form1.Combo5.Text)
        PrintLine(fileNum, Form1.Text4.Text)
        PrintLine(fileNum, Form1.Text5.Text)
        PrintLine(fileNum, Form1.Text6.Text)
        PrintLine(fileNum, Form1.Text7.Text)
        PrintLine(fileNum, Form1.Text8.Text)
        PrintLine(fileNum, Form1.Text9.Text)
        PrintLine(fileNum, Form1.Text10.Text)
		PrintLine(fileNum, Form1.Text11.Text)
		PrintLine(fileNum, Form1.Combo7.Text)
		PrintLine(fileNum, Form1.Text12.Text)
		PrintLine(fileNum, Form1.Combo8.Text)
		PrintLine(fileNum, Form1.Text13.Text)
		PrintLine(fileNum, Form1.Combo9.Text)
		PrintLine(fileNum, Form1.Text14.Text)
        PrintLine(fileNum, Form1.Text15.Text)
        PrintLine(fileNum, Form1.Text16.Text)
        PrintLine(fileNum, Form1.Text17.Text)
        PrintLine(fileNum, Form1.Text18.Text)
        PrintLine(fileNum, Form1.Text19.Text)
        PrintLine(fileNum, Form1.Text20.Text)
        PrintLine(fileNum, Form1.Text21.Text)
        PrintLine(fileNum, Form1.Text25.Text)
        PrintLine(fileNum, Form1.Text26.Text)
        PrintLine(fileNum, Form1.Text27.Text)
        PrintLine(fileNum, Form1.Text28.Text)
        PrintLine(fileNum, Form1.Text29.Text)
        PrintLine(fileNum, Form1.Text30.Text)
        PrintLine(fileNum, Form1.Text31.Text)
        PrintLine(fileNum, Form1.Text32.Text)
        PrintLine(fileNum, Form1.Text22.Text)
        PrintLine(fileNum, Form1.Text24.Text)
        PrintLine(fileNum, Form1.Text33.Text)
        PrintLine(fileNum, Form1.Text34.Text)
       
        FileClose(fileNum)
        
        ' From here on, a failing step is skipped and execution continues with the next line. Err
        ' is checked after GetObject, CreateObject, the document's opening or saving, and the macros.
        On Error Resume Next
        ' Clearing the name first makes a cancelled dialog leave FileName empty, since the
        ' dialog's result is never checked.
        Form1.CMDialog1Save.FileName = ""
        Form1.CMDialog1Save.Filter = "Документ(*.doc)|*.doc"
        Form1.CMDialog1Save.FilterIndex = 1
        Form1.CMDialog1Save.ShowDialog()
        cc = Form1.CMDialog1Save.FileName
        
        ' Cancel path: only the image and the first text file exist at this point, so only those
        ' two are removed.
        If cc = "" Then
            Kill("c:\эдс2.jpg")
            Kill("c:\PromWordVvod.txt")
            Exit Sub
        
        End If
		
		fileNum = FreeFile
		' The second file holds 51 of this form's fields in a fixed non-numeric order: Text1–22,
		' 39–43, 34–38, 56–67 and then 49–55. Text23–33 and Text44–48 are not written.
		FileOpen(fileNum, "c:\PromWordVivod.txt", OpenMode.Output)
		
        PrintLine(fileNum, Text1.Text)
		PrintLine(fileNum, Text2.Text)
        PrintLine(fileNum, Text3.Text)
        PrintLine(fileNum, Text4.Text)
		PrintLine(fileNum, Text5.Text)
		PrintLine(fileNum, Text6.Text)
        PrintLine(fileNum, Text7.Text)
        PrintLine(fileNum, Text8.Text)
        PrintLine(fileNum, Text9.Text)
        PrintLine(fileNum, Text10.Text)
        PrintLine(fileNum, Text11.Text)
        PrintLine(fileNum, Text12.Text)
        PrintLine(fileNum, Text13.Text)
        PrintLine(fileNum, Text14.Text)
        PrintLine(fileNum, Text15.Text)
        PrintLine(fileNum, Text16.Text)
        PrintLine(fileNum, Text17.Text)
        PrintLine(fileNum, Text18.Text)
        PrintLine(fileNum, Text19.Text)
        PrintLine(fileNum, Text20.Text)
        PrintLine(fileNum, Text21.Text)
        PrintLine(fileNum, Text22.Text)
        PrintLine(fileNum, Text39.Text)
        PrintLine(fileNum, Text40.Text)
        PrintLine(fileNum, Text41.Text)
        PrintLine(fileNum, Text42.Text)
        PrintLine(fileNum, Text43.Text)
        PrintLine(fileNum, Text34.Text)
        PrintLine(fileNum, Text35.Text)
        PrintLine(fileNum, Text36.Text)
        PrintLine(fileNum, Text37.Text)
        PrintLine(fileNum, Text38.Text)
        PrintLine(fileNum, Text56.Text)
        PrintLine(fileNum, Text57.Text)
        PrintLine(fileNum, Text58.Text)
        PrintLine(fileNum, Text59.Text)
        PrintLine(fileNum, Text60.Text)
        PrintLine(fileNum, Text61.Text)
        PrintLine(fileNum, Text62.Text)
        PrintLine(fileNum, Text63.Text)
        PrintLine(fileNum, Text64.Text)
        PrintLine(fileNum, Text65.Text)
        PrintLine(fileNum, Text66.Text)
        PrintLine(fileNum, Text67.Text)
        PrintLine(fileNum, Text49.Text)
        PrintLine(fileNum, Text50.Text)
        PrintLine(fileNum, Text51.Text)
        PrintLine(fileNum, Text52.Text)
        PrintLine(fileNum, Text53.Text)
        PrintLine(fileNum, Text54.Text)
        PrintLine(fileNum, Text55.Text)
        FileClose(fileNum)
      
        
		On Error Resume Next
		' With no path, GetObject attaches to a Word instance that is already running. If none
		' exists it sets Err, and CreateObject then starts a new one.
		objWord = GetObject(, "Word.Application")
		If Err.Number <> 0 Then
			Err.Clear()
			objWord = CreateObject("Word.Application")
			If Err.Number <> 0 Then GoTo OshibkaWord
		End If
		objWord.Visible = True
		
        ' Dir returns "" when the chosen file does not exist. An existing document is opened and
        ' its whole content is cut, so the macros start from an empty body. A new one is created
        ' from the template and saved under the chosen name at once.
        If UCase(Dir(cc)) <> "" Then
            objWord.Documents.Open(Filename:=cc)
            objWord.Selection.WholeStory()
            objWord.Selection.Cut()
            
        Else
            objWord.Documents.Add(Template:=My.Application.Info.DirectoryPath & "\EKRAN_Resource\EKRAN.dot")
            objWord.ActiveDocument.SaveAs(Filename:=cc)
        End If
        
        ' A document that could not be opened, made or saved leaves nothing for the macros.
        If Err.Number <> 0 Then GoTo OshibkaWord
        ' AppActivate brings the Word window forward. Err.Clear then discards a failure from it,
        ' so only macro errors can reach the message below.
        AppActivate("Microsoft Word")
        Err.Clear()
		
		' These four macros run on every successful path, before any of the is2 or is6 choices.
		objWord.run(macroname:="макрос15")
        objWord.run(macroname:="макрос17")
        objWord.run(macroname:="макрос18")
        objWord.run(macroname:="макрос19")
		
        ' is2 from 1 to 4 adds a macro sequence; for example, is2 = 3 runs 20, 21, 22, 1 and 25.
        ' Values 1 and 4 run the same pair, and any other value adds none.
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
		
		If is2 = 4 Then
            
            objWord.run(macroname:="макрос22")
            objWord.run(macroname:="макрос1")
        End If
		' is6 = 1 runs both 27 and 28, 2 runs only 27, 3 runs only 28, and any other value runs
		' neither.
		If is6 = 1 Then
            
            objWord.run(macroname:="макрос27")
            objWord.run(macroname:="макрос28")
        End If
        If is6 = 2 Then
            
            objWord.run(macroname:="макрос27")
           
        End If
        If is6 = 3 Then
            
            objWord.run(macroname:="макрос28")
        End If
        ' Runs last for every combination of is2 and is6.
        objWord.run(macroname:="макрос2")
        
' Reached both by the GoTo jumps and by falling through after the last macro.
OshibkaWord:
        ' Word could not be started, the document not opened or saved, or a macro failed.
        If Err.Number <> 0 Then MsgBox("Отчет не сохранен: " & Err.Description, MsgBoxStyle.Critical)
        ' The temporary files are deleted only after the last macro call has returned or Word has failed.
        Kill("c:\эдс2.jpg")
        Kill("c:\PromWordVvod.txt")
        ' On the early failure paths all three files exist. If a file is already gone, Resume Next
        ' lets Kill fail silently.
        Kill("c:\PromWordVivod.txt")
        
        Err.Clear()
		
	End Sub
End Class
