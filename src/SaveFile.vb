''' <summary>
''' Saves the project's input fields to a plain text file, one value per line, and loads them back
''' into Form1. SaveFileProc writes a fixed header, then text-box texts and combo-box indexes in a
''' set sequence, then the shared VidShemi and VidRas values. OpenFileProc reads the lines back in
''' that same sequence. The lines carry no field names, so both routines must list controls in
''' identical order, and a control added to one must go at the same place in the other.
''' </summary>
Module SaveFile
Public Sub SaveFileProc(ByVal SaveFileName)
    Dim fnum As Short
    Dim str As String

    fnum = FreeFile()
    ' OpenMode.Output creates the file or overwrites it, so each save replaces the previous
    ' contents.
    FileOpen(fnum, SaveFileName, OpenMode.Output)
    'Первая страница
    PrintLine(fnum, "EKRAN_EDS_V2")
    str = Form1.Text35.Text : PrintLine(fnum, str)
    ' Combo boxes are stored by SelectedIndex rather than text, so a file stays valid only while
    ' the item lists keep their order; no selection is written as -1.
    str = CStr(Form1.Combo2.SelectedIndex) : PrintLine(fnum, str)
    PrintLine(fnum, Form1.Text23.Text)
    str = CStr(Form1.Combo4.SelectedIndex) : PrintLine(fnum, str)

    '1- расчет потерь и других эл.-магн. параметров
    PrintLine(fnum, Form1.Text1.Text)
    PrintLine(fnum, Form1.Text2.Text)
    PrintLine(fnum, Form1.Text3.Text)
    str = CStr(Form1.Combo5.SelectedIndex) : PrintLine(fnum, str)
    PrintLine(fnum, Form1.Text4.Text)
    PrintLine(fnum, Form1.Text5.Text)
    PrintLine(fnum, Form1.Text6.Text)
    str = CStr(Form1.Combo6.SelectedIndex) : PrintLine(fnum, str)
    PrintLine(fnum, Form1.Text7.Text)
    PrintLine(fnum, Form1.Text8.Text)
    PrintLine(fnum, Form1.Text9.Text)
    PrintLine(fnum, Form1.Text10.Text)
    PrintLine(fnum, Form1.Text11.Text)
    str = CStr(Form1.Combo7.SelectedIndex) : PrintLine(fnum, str)
    PrintLine(fnum, Form1.Text12.Text)
    str = CStr(Form1.Combo8.SelectedIndex) : PrintLine(fnum, str)
    PrintLine(fnum, Form1.Text13.Text)
    str = CStr(Form1.Combo9.SelectedIndex) : PrintLine(fnum, str)
    PrintLine(fnum, Form1.Text14.Text)
    PrintLine(fnum, Form1.Text15.Text)
    PrintLine(fnum, Form1.Text16.Text)
    PrintLine(fnum, Form1.Text17.Text)
    PrintLine(fnum, Form1.Text18.Text)
    PrintLine(fnum, Form1.Text19.Text)
    PrintLine(fnum, Form1.Text20.Text)
    PrintLine(fnum, Form1.Text21.Text)

    '2- расчет температуры проводников и потерь
    PrintLine(fnum, Form1.Text25.Text)
    PrintLine(fnum, Form1.Text26.Text)
    PrintLine(fnum, Form1.Text27.Text)
    PrintLine(fnum, Form1.Text28.Text)
    PrintLine(fnum, Form1.Text29.Text)
    PrintLine(fnum, Form1.Text30.Text)
    PrintLine(fnum, Form1.Text31.Text)
    PrintLine(fnum, Form1.Text32.Text)

    '3- длительно допустимый рабочий ток и потери
    PrintLine(fnum, Form1.Text22.Text)
    PrintLine(fnum, Form1.Text24.Text)
    PrintLine(fnum, Form1.Text33.Text)
    PrintLine(fnum, Form1.Text34.Text)

    ' These are shared values, not controls, and are written last.
    PrintLine(fnum, VidShemi)
    PrintLine(fnum, VidRas)
    FileClose(fnum)
End Sub

''' <summary>
''' Reads a project file back into Form1 in the order SaveFileProc writes it.
''' </summary>
Public Sub OpenFileProc(ByVal OpenFileName)
    Dim fnum As Short
    Dim str As String

    fnum = FreeFile()
    ' Each LineInput advances one line; reading past the end raises an error, so a file shorter
    ' than this sequence stops with only the earlier fields filled in.
    FileOpen(fnum, OpenFileName, OpenMode.Input)
    'Первая страница
    str = LineInput(fnum)
    ' The header line was consumed into str without any check, so this read gets the first real
    ' field.
    Form1.Text35.Text = LineInput(fnum)
    ' The line text is converted implicitly to an Integer index: "2" selects the third item and
    ' "-1" clears the selection, while non-numeric or out-of-range text raises an error.
    Form1.Combo2.SelectedIndex = LineInput(fnum)
    Form1.Text23.Text = LineInput(fnum)
    Form1.Combo4.SelectedIndex = LineInput(fnum)

    '1- расчет потерь и других эл.-магн. параметров
    Form1.Text1.Text = LineInput(fnum)
    Form1.Text2.Text = LineInput(fnum)
    Form1.Text3.Text = LineInput(fnum)
    Form1.Combo5.SelectedIndex = LineInput(fnum)
    Form1.Text4.Text = LineInput(fnum)
    Form1.Text5.Text = LineInput(fnum)
    Form1.Text6.Text = LineInput(fnum)
    Form1.Combo6.SelectedIndex = LineInput(fnum)
    Form1.Text7.Text = LineInput(fnum)
    Form1.Text8.Text = LineInput(fnum)
    Form1.Text9.Text = LineInput(fnum)
    Form1.Text10.Text = LineInput(fnum)
    Form1.Text11.Text = LineInput(fnum)
    Form1.Combo7.SelectedIndex = LineInput(fnum)
    Form1.Text12.Text = LineInput(fnum)
    Form1.Combo8.SelectedIndex = LineInput(fnum)
    Form1.Text13.Text = LineInput(fnum)
    Form1.Combo9.SelectedIndex = LineInput(fnum)
    Form1.Text14.Text = LineInput(fnum)
    Form1.Text15.Text = LineInput(fnum)
    Form1.Text16.Text = LineInput(fnum)
    Form1.Text17.Text = LineInput(fnum)
    Form1.Text18.Text = LineInput(fnum)
    Form1.Text19.Text = LineInput(fnum)
    Form1.Text20.Text = LineInput(fnum)
    Form1.Text21.Text = LineInput(fnum)

    '2- расчет температуры проводников и потерь
    Form1.Text25.Text = LineInput(fnum)
    Form1.Text26.Text = LineInput(fnum)
    Form1.Text27.Text = LineInput(fnum)
    Form1.Text28.Text = LineInput(fnum)
    Form1.Text29.Text = LineInput(fnum)
    Form1.Text30.Text = LineInput(fnum)
    Form1.Text31.Text = LineInput(fnum)
    Form1.Text32.Text = LineInput(fnum)

    '3- длительно допустимый рабочий ток и потери
    Form1.Text22.Text = LineInput(fnum)
    Form1.Text24.Text = LineInput(fnum)
    Form1.Text33.Text = LineInput(fnum)
    Form1.Text34.Text = LineInput(fnum)

    ' The last two lines restore the shared values rather than controls.
    VidShemi = LineInput(fnum)
    VidRas = LineInput(fnum)
    FileClose(fnum)
End Sub
End Module
