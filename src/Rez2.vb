' Shows the results of a calculation run: on load it reads a fixed series of small text files from
' the root of drive C, puts the numbers into text boxes, and deletes each file once it has been
' read. VivodDan must run before ViborFormi1 and ViborFormi2, which only change the visibility of
' the boxes it filled, based on the shared values VidShemi and is6. Values also cross the form
' boundary: limits are read from Form1, and two values read here are stored in the non-local tsd2
' and ted2. Every input file is removed, so a second load without a fresh run fails at the first
' missing file.
Partial Class Rez2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: the data is loaded first, then the two visibility passes hide the rows and
    ''' groups that do not apply to the current scheme.
    ''' </summary>
    Private Sub Rez2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = "EKRAN_EDS - [Результаты  расчета]"
        VivodDan()
        ViborFormi1()
        ViborFormi2()
    End Sub

    ''' <summary>
    ''' Each file is read line by line in a fixed order, so a line's position, not anything written
    ''' in it, decides which box it fills. A file with fewer lines than expected raises an
    ''' end-of-file error through LineInput.
    ''' </summary>
    Sub VivodDan()
        Dim Dudr(6) As Object, wTmk As Object, wMr As Integer, i As Integer, dd As Integer, wTzd As Object, yy As Integer
        Dim ppr(6) As Object, ss As Integer
        Dim Str8(6) As Object, Str9(5) As Object, pri As Object, zz As Object, zz2 As Object
        ' Files are opened through pri but deleted through literal paths, so reading and deleting
        ' hit the same files only while pri stays "c:".
        pri = "c:" 'RezProjPath

        ' tok.txt is deleted without being read; Kill raises an error when the file does not
        ' exist, and that error stops the whole load.
        Kill("c:\tok.txt")
        FileOpen(1, pri + "\poteri.txt", OpenMode.Input)
        ' Val keeps only the leading number, always with a dot as decimal separator, and gives 0
        ' for text that does not start with one. For example, "12.5 kW" becomes 12.5. The result
        ' is turned back into text using the current culture.
        wstr = LineInput(1) : Text1.Text = Val(wstr)
        wstr = LineInput(1) : Text2.Text = Val(wstr)
        wstr = LineInput(1) : Text3.Text = Val(wstr)
        wstr = LineInput(1) : Text4.Text = Val(wstr)
        wstr = LineInput(1) : Text5.Text = Val(wstr)
        wstr = LineInput(1) : Text6.Text = Val(wstr)
        wstr = LineInput(1) : Text19.Text = Val(wstr)
        wstr = LineInput(1) : Text20.Text = Val(wstr)
        wstr = LineInput(1) : Text21.Text = Val(wstr)
        wstr = LineInput(1) : Text22.Text = Val(wstr)
        ' Channel 1 is reused for every file, so each file must be closed before the next FileOpen
        ' on the same number.
        FileClose(1)
        Kill("c:\poteri.txt")

        FileOpen(1, pri + "\vj0d.txt", OpenMode.Input)
        wstr = LineInput(1) : Text7.Text = Val(wstr)
        wstr = LineInput(1) : Text8.Text = Val(wstr)
        wstr = LineInput(1) : Text9.Text = Val(wstr)
        wstr = LineInput(1) : Text10.Text = Val(wstr)
        wstr = LineInput(1) : Text11.Text = Val(wstr)
        wstr = LineInput(1) : Text12.Text = Val(wstr)
        FileClose(1)
        Kill("c:\vj0d.txt")

        FileOpen(1, pri + "\su.txt", OpenMode.Input)
        wstr = LineInput(1) : Text13.Text = Val(wstr)
        wstr = LineInput(1) : Text14.Text = Val(wstr)
        wstr = LineInput(1) : Text15.Text = Val(wstr)
        wstr = LineInput(1) : Text16.Text = Val(wstr)
        wstr = LineInput(1) : Text17.Text = Val(wstr)
        wstr = LineInput(1) : Text18.Text = Val(wstr)
        FileClose(1)
        Kill("c:\su.txt")

        FileOpen(1, pri + "\temp.txt", OpenMode.Input)
        wstr = LineInput(1) : Text49.Text = Val(wstr)
        wstr = LineInput(1) : Text50.Text = Val(wstr)
        wstr = LineInput(1) : Text51.Text = Val(wstr)
        wstr = LineInput(1) : Text52.Text = Val(wstr)
        wstr = LineInput(1) : Text53.Text = Val(wstr)
        wstr = LineInput(1) : Text54.Text = Val(wstr)
        wstr = LineInput(1) : Text55.Text = Val(wstr)
        FileClose(1)
        Kill("c:\temp.txt")

        FileOpen(1, pri + "\temp2.txt", OpenMode.Input)
        wstr = LineInput(1) : Text62.Text = Val(wstr)
        wstr = LineInput(1) : Text63.Text = Val(wstr)
        wstr = LineInput(1) : Text64.Text = Val(wstr)
        wstr = LineInput(1) : Text65.Text = Val(wstr)
        wstr = LineInput(1) : Text66.Text = Val(wstr)
        wstr = LineInput(1) : Text67.Text = Val(wstr)
        wstr = LineInput(1) : Text56.Text = Val(wstr)
        wstr = LineInput(1) : Text57.Text = Val(wstr)
        wstr = LineInput(1) : Text58.Text = Val(wstr)
        wstr = LineInput(1) : Text59.Text = Val(wstr)
        wstr = LineInput(1) : Text60.Text = Val(wstr)
        wstr = LineInput(1) : Text61.Text = Val(wstr)
        wstr = LineInput(1) : Text68.Text = Val(wstr)
        wstr = LineInput(1) : Text69.Text = Val(wstr)
        ' The last two lines of temp2.txt are not displayed; they pass through zz and zz2 into
        ' tsd2 and ted2, which outlive this form.
        wstr = LineInput(1) : zz = Val(wstr)
        wstr = LineInput(1) : zz2 = Val(wstr)
        FileClose(1)
        Kill("c:\temp2.txt")
        tsd2 = zz
        ted2 = zz2
        ' Each single-line If switches between two labels. When the computed value is at or below
        ' the limit entered on Form1, the first label shows and the second hides, and the reverse
        ' otherwise. For example, 4 against a limit of 5 shows Label66.
        If Val(Text68.Text) <= Val(Form1.Text22.Text) Then Label66.Visible = True : Label68.Visible = False Else Label66.Visible = False : Label68.Visible = True
        If Val(Text69.Text) <= Val(Form1.Text24.Text) Then Label67.Visible = True : Label69.Visible = False Else Label67.Visible = False : Label69.Visible = True

        FileOpen(1, pri + "\pch4.txt", OpenMode.Input)
        wstr = LineInput(1) : Text39.Text = Val(wstr)
        wstr = LineInput(1) : Text40.Text = Val(wstr)
        wstr = LineInput(1) : Text41.Text = Val(wstr)
        wstr = LineInput(1) : Text42.Text = Val(wstr)
        FileClose(1)
        Kill("c:\pch4.txt")

        FileOpen(1, pri + "\dudr.txt", OpenMode.Input)
        ' dudr.txt must hold at least six lines; Dudr uses indexes 1 to 6 and leaves index 0
        ' empty.
        For i = 1 To 6
            wstr = LineInput(1) : Dudr(i) = wstr
        Next
        FileClose(1)
        Kill("c:\dudr.txt")

        FileOpen(1, pri + "\mkmkf.txt", OpenMode.Input)
        ' wMr and dd are Integers assigned from raw text, so a line that is not numeric raises a
        ' conversion error instead of becoming 0 as it would through Val.
        wstr = LineInput(1) : wMr = wstr
        wstr = LineInput(1) : dd = wstr
        FileClose(1)
        Kill("c:\mkmkf.txt")

        FileOpen(1, pri + "\duzem.txt", OpenMode.Input)
        wstr = LineInput(1) : wTmk = wstr
        FileClose(1)
        Kill("c:\duzem.txt")

        FileOpen(1, pri + "\dtzem.txt", OpenMode.Input)
        wstr = LineInput(1) : wTzd = wstr
        FileClose(1)
        Kill("c:\dtzem.txt")

        ' Copies Dudr(dd+1) through Dudr(wMr) into Str9 starting at index 1. With dd = 2 and wMr =
        ' 5, Str9(1..3) gets Dudr(3..5). wMr must not exceed 6 and wMr - dd must not exceed 5, or
        ' an index goes out of range.
        yy = dd + 1
        For i = yy To wMr
            Str9(i - dd) = Dudr(i)
        Next
        ' Slots 4 and 5 are set after the copy, so they override whatever the loop put there when
        ' wMr - dd is 4 or 5.
        Str9(4) = wTmk
        Str9(5) = wTzd
        Text34.Text = Val(Str9(1))
        Text35.Text = Val(Str9(2))
        Text36.Text = Val(Str9(3))
        Text37.Text = Val(Str9(4))
        Text38.Text = Val(Str9(5))

        ' The twelve lines read into ppr and Str8 come first, so the thirteenth line reaches
        ' Text43 and the fourteenth goes into ss.
        FileOpen(1, pri + "\rxvh.txt", OpenMode.Input)
        For i = 1 To 6
            wstr = LineInput(1) : ppr(i) = wstr
        Next
        For i = 1 To 6
            wstr = LineInput(1) : Str8(i) = wstr
        Next
        wstr = LineInput(1) : Text43.Text = Val(wstr)
        wstr = LineInput(1) : ss = Val(wstr)
        FileClose(1)
        Kill("c:\rxvh.txt")
    End Sub
    ''' <summary>
    ''' Sets which result rows of GroupBox7 are visible, depending on the scheme. VidShemi 1 and 4
    ''' hide the group, 2 shows the first three rows (Text34 to Text36), and 3 shows all five. Any
    ''' other value leaves the current visibility as it is.
    ''' </summary>
    Sub ViborFormi1()
        If VidShemi = 1 Then
            GroupBox7.Visible = False
            Label13.Visible = False
            Text34.Visible = False
            Label70.Visible = False
            Label14.Visible = False
            Text35.Visible = False
            Label71.Visible = False
            Label15.Visible = False
            Text36.Visible = False
            Label73.Visible = False
            Label16.Visible = False
            Text37.Visible = False
            Label72.Visible = False
            Label17.Visible = False
            Text38.Visible = False
            Label74.Visible = False
        End If
        If VidShemi = 2 Then
            GroupBox7.Visible = True
            Label13.Visible = True
            Text34.Visible = True
            Label70.Visible = True
            Label14.Visible = True
            Text35.Visible = True
            Label71.Visible = True
            Label15.Visible = True
            Text36.Visible = True
            Label73.Visible = True
            ' Under scheme 2 the fourth and fifth rows, holding Str9(4) and Str9(5), stay hidden
            ' even though VivodDan filled them.
            Label16.Visible = False
            Text37.Visible = False
            Label72.Visible = False
            Label17.Visible = False
            Text38.Visible = False
            Label74.Visible = False
        End If
        If VidShemi = 3 Then
            GroupBox7.Visible = True
            Label13.Visible = True
            Text34.Visible = True
            Label70.Visible = True
            Label14.Visible = True
            Text35.Visible = True
            Label71.Visible = True
            Label15.Visible = True
            Text36.Visible = True
            Label73.Visible = True
            Label16.Visible = True
            Text37.Visible = True
            Label72.Visible = True
            Label17.Visible = True
            Text38.Visible = True
            Label74.Visible = True
        End If
        If VidShemi = 4 Then
            GroupBox7.Visible = False
            Label13.Visible = False
            Text34.Visible = False
            Label70.Visible = False
            Label14.Visible = False
            Text35.Visible = False
            Label71.Visible = False
            Label15.Visible = False
            Text36.Visible = False
            Label73.Visible = False
            Label16.Visible = False
            Text37.Visible = False
            Label72.Visible = False
            Label17.Visible = False
            Text38.Visible = False
            Label74.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' is6 picks which of the two groups shows. A value of 1 shows both GroupBox3 (Text56 to
    ''' Text61) and GroupBox4 (Text62 to Text67), 2 shows only GroupBox3, and 3 shows only
    ''' GroupBox4. Other values change nothing, and the boxes stay filled either way.
    ''' </summary>
    Sub ViborFormi2()
        If is6 = 1 Then
            Label48.Visible = True
            Label49.Visible = True
            Label50.Visible = True
            Label51.Visible = True
            Label52.Visible = True
            Label53.Visible = True
            Label54.Visible = True
            GroupBox3.Visible = True
            Text56.Visible = True
            Text57.Visible = True
            Text58.Visible = True
            Text59.Visible = True
            Text60.Visible = True
            Text61.Visible = True

            Label55.Visible = True
            Label56.Visible = True
            Label57.Visible = True
            Label58.Visible = True
            Label59.Visible = True
            Label60.Visible = True
            Label61.Visible = True
            GroupBox4.Visible = True
            Text62.Visible = True
            Text63.Visible = True
            Text64.Visible = True
            Text65.Visible = True
            Text66.Visible = True
            Text67.Visible = True
        End If
        If is6 = 2 Then
            Label48.Visible = True
            Label49.Visible = True
            Label50.Visible = True
            Label51.Visible = True
            Label52.Visible = True
            Label53.Visible = True
            Label54.Visible = True
            GroupBox3.Visible = True
            Text56.Visible = True
            Text57.Visible = True
            Text58.Visible = True
            Text59.Visible = True
            Text60.Visible = True
            Text61.Visible = True

            Label55.Visible = False
            Label56.Visible = False
            Label57.Visible = False
            Label58.Visible = False
            Label59.Visible = False
            Label60.Visible = False
            Label61.Visible = False
            GroupBox4.Visible = False
            Text62.Visible = False
            Text63.Visible = False
            Text64.Visible = False
            Text65.Visible = False
            Text66.Visible = False
            Text67.Visible = False
        End If
        If is6 = 3 Then
            Label48.Visible = False
            Label49.Visible = False
            Label50.Visible = False
            Label51.Visible = False
            Label52.Visible = False
            Label53.Visible = False
            Label54.Visible = False
            GroupBox3.Visible = False
            Text56.Visible = False
            Text57.Visible = False
            Text58.Visible = False
            Text59.Visible = False
            Text60.Visible = False
            Text61.Visible = False

            Label55.Visible = True
            Label56.Visible = True
            Label57.Visible = True
            Label58.Visible = True
            Label59.Visible = True
            Label60.Visible = True
            Label61.Visible = True
            GroupBox4.Visible = True
            Text62.Visible = True
            Text63.Visible = True
            Text64.Visible = True
            Text65.Visible = True
            Text66.Visible = True
            Text67.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Wired to HelpToolStripButton.Click despite its name; the text file is looked up in the
    ''' folder of the running executable.
    ''' </summary>
    Private Sub ОПрограммеToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ' Shell returns at once and does not wait for Notepad to close.
        Shell("notepad " + My.Application.Info.DirectoryPath + "\О программе.txt")
    End Sub
End Class
