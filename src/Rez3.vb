Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Rez3
	Inherits System.Windows.Forms.Form

    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Text49 As System.Windows.Forms.TextBox
    Public WithEvents Text52 As System.Windows.Forms.TextBox
    Public WithEvents Text53 As System.Windows.Forms.TextBox
    Public WithEvents Text50 As System.Windows.Forms.TextBox
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Text7 As System.Windows.Forms.TextBox
    Public WithEvents Text8 As System.Windows.Forms.TextBox
    Public WithEvents Text9 As System.Windows.Forms.TextBox
    Public WithEvents Text10 As System.Windows.Forms.TextBox
    Public WithEvents Text11 As System.Windows.Forms.TextBox
    Public WithEvents Text12 As System.Windows.Forms.TextBox
    Public WithEvents Text13 As System.Windows.Forms.TextBox
    Public WithEvents Text14 As System.Windows.Forms.TextBox
    Public WithEvents Text15 As System.Windows.Forms.TextBox
    Public WithEvents Text16 As System.Windows.Forms.TextBox
    Public WithEvents Text17 As System.Windows.Forms.TextBox
    Public WithEvents Text18 As System.Windows.Forms.TextBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents Text5 As System.Windows.Forms.TextBox
    Public WithEvents Text6 As System.Windows.Forms.TextBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents Text43 As System.Windows.Forms.TextBox
    Public WithEvents Text42 As System.Windows.Forms.TextBox
    Public WithEvents Text41 As System.Windows.Forms.TextBox
    Public WithEvents Text40 As System.Windows.Forms.TextBox
    Public WithEvents Text39 As System.Windows.Forms.TextBox
    Public WithEvents Text38 As System.Windows.Forms.TextBox
    Public WithEvents Text37 As System.Windows.Forms.TextBox
    Public WithEvents Text36 As System.Windows.Forms.TextBox
    Public WithEvents Text35 As System.Windows.Forms.TextBox
    Public WithEvents Text34 As System.Windows.Forms.TextBox
    Public WithEvents Text22 As System.Windows.Forms.TextBox
    Public WithEvents Text21 As System.Windows.Forms.TextBox
    Public WithEvents Text20 As System.Windows.Forms.TextBox
    Public WithEvents Text19 As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Text51 As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
	
	Public Sub CloseRez_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Me.Close()
	End Sub
	
	Private Sub Rez3_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		
		Me.Text = "EKRAN_EDS - [Результаты  расчета]"
	
		VivodDan()
		' VivodDan must run first, because ViborFormi2 compares Text49 and Text50, which VivodDan
		' fills.
		ViborFormi1()
		ViborFormi2()
		
		
	End Sub
	
	''' <summary>
	''' Reads the intermediate files in a fixed order, deleting each one right after reading it. If
	''' any file is missing or too short, an exception stops the method, and the files after it stay
	''' on disk.
	''' </summary>
	Public Sub VivodDan()
		Dim rformi As Integer ' Cскорости звука и выбор формы частей камеры 4 МКС от KEMA
		Dim mout As Object ' Масса воздуха в емкости
		Dim kiz As Integer
		Dim kin As Integer
		Dim skin As Integer
		Dim stavrob As Object
		Dim disk As Object
        Dim dudr(6) As Object
        Dim ASS(6) As Object
        Dim rr(5) As Object
        Dim tvh(6) As Object
		disk = "c:"
		' Each LineInput takes the next line, so the order of lines in the file decides which box
		' gets which value. Reading past the last line throws.
		FileOpen(1, disk + "\poteri.txt", OpenMode.Input) ' потери
		'аэродинамических каналах при ЗН
		wstr = LineInput(1)
		' Val reads only a period as the decimal point and stops at the first character it cannot
		' use, so "12.5abc" gives 12.5 and text that is not numeric gives 0.
		Text1.Text = Val(wstr)
		'аэродинамических каналах при ОН
		wstr = LineInput(1)
		Text2.Text = Val(wstr)
		'в коллекторе Ак от vodi
		wstr = LineInput(1)
		Text3.Text = Val(wstr)
		'всего по контуру газового потока при ЗН
		wstr = LineInput(1)
		Text4.Text = Val(wstr)
		'всего по контуру газового потока при ОН
		wstr = LineInput(1)
		Text5.Text = Val(wstr)
		'в коллекторе Ак от rashod
		wstr = LineInput(1)
		Text6.Text = Val(wstr)
		wstr = LineInput(1)
		Text19.Text = Val(wstr)
		' во вращающейся камере
		wstr = LineInput(1)
		Text20.Text = Val(wstr)
		' всего по камере
		wstr = LineInput(1)
		Text21.Text = Val(wstr)
        ' в элементах пневмосистемы Au_3
		wstr = LineInput(1)
		Text22.Text = Val(wstr)
		' Close before deleting so that file number 1 is free for the next FileOpen. Opening a
		' number that is already open throws.
		FileClose(1)
		' The file is used up here, so opening this form again without rerunning the calculation
		' fails at FileOpen.
		Kill("c:" & "\poteri.txt")

		FileOpen(1, disk + "\vj0d.txt", OpenMode.Input) ' Ввод данных по моментам и графики КЕМА
		'момент инерции при закрытых жалюзи
		wstr = LineInput(1)
		Text7.Text = Val(wstr)
		'момент инерции при открытых жалюзи
		wstr = LineInput(1)
		Text8.Text = Val(wstr)
		' « с » ввод в часть 6 пружина
		wstr = LineInput(1)
		Text9.Text = Val(wstr)
		' « a » ввод в часть 6 пружина
		wstr = LineInput(1)
		Text10.Text = Val(wstr)
		'Угол открытия жалюзи на конечини пути пружины
		wstr = LineInput(1)
		Text11.Text = Val(wstr)
		' полный угол открытия жалюзи
		'Угол закрытия жалюзи 
		wstr = LineInput(1)
		Text12.Text = Val(wstr)
		FileClose(1)
		Kill("c:" & "\vj0d.txt")

		FileOpen(1, disk + "\su.txt", OpenMode.Input)
		'Точки разрыва на оси ОХ
		'Относительный размер проходного сечения X
		wstr = LineInput(1)
		Text13.Text = Val(wstr)
		'Длина участка растормаживания X-XR+
		wstr = LineInput(1)
		Text14.Text = Val(wstr)
		' Относительный размер проходного сечения XR+
		wstr = LineInput(1)
		Text15.Text = Val(wstr)
		' Длина участка торможения XR+ - XTK
		wstr = LineInput(1)
		Text16.Text = Val(wstr)
		' Относительный размер сечения ТК
		wstr = LineInput(1)
		Text17.Text = Val(wstr)
		' Длина участка ТК-УБ
		wstr = LineInput(1)
		Text18.Text = Val(wstr)
		FileClose(1)
		Kill("c:" & "\su.txt")
		' Считывание файла для последних значений в таблице
		FileOpen(1, disk + "\pch4.txt", OpenMode.Input)
		' Время достижения ТК
		wstr = LineInput(1)
		Text39.Text = Val(wstr)
		'Время достижения УБ
		wstr = LineInput(1)
		Text40.Text = Val(wstr)
		'Скорость вращения на участке растормаживания
		wstr = LineInput(1)
		Text41.Text = Val(wstr)
		'Скорость вращения при достижении УБ гр/сек 
		wstr = LineInput(1)
		Text42.Text = Val(wstr)
		FileClose(1)
		Kill("c:" & "\pch4.txt")
        ' Информация из Pd и Pc
		FileOpen(1, disk + "\tok.txt", OpenMode.Input) ' Время открытия отверстия
		'Время открытия отверстия
		wstr = LineInput(1)
		Text50.Text = Val(wstr)
		'Время заполнения отверстия
		wstr = LineInput(1)
		Text49.Text = Val(wstr)
		FileClose(1)
		Kill("c:" & "\tok.txt")
		'' вывод информации Давление по участкам rasshir
		FileOpen(1, disk + "\dudr.txt", OpenMode.Input)
		Dim i As Integer
        ' dudr.txt must have at least six lines. They go to dudr(1..6).
        For i = 1 To 6
            wstr = LineInput(1)
            dudr(i) = wstr
        Next
		FileClose(1)
		Kill("c:" & "\dudr.txt")
		' вывод информации Давление по участкам ASS
		FileOpen(1, disk + "\mkmkf.txt", OpenMode.Input)
		wstr = LineInput(1)
		' Option Strict is Off, so the line is converted to Integer implicitly. Text that is not
		' numeric throws here, and "2.5" rounds to 2 by banker's rounding.
		kin = wstr
		wstr = LineInput(1)
		kiz = wstr
		FileClose(1)
		Kill("c:" & "\mkmkf.txt")

		'' Вывод Приведенной скорости потока на входе в коллектор
		FileOpen(1, disk + "\duzem.txt", OpenMode.Input)
		wstr = LineInput(1)
		mout = wstr
        FileClose(1)
        Kill("c:" & "\duzem.txt")
		' вывод информации Давление по участкам tout
		FileOpen(1, disk + "\dtzem.txt", OpenMode.Input)
		wstr = LineInput(1)
		stavrob = wstr
        FileClose(1)
        Kill("c:" & "\dtzem.txt")
         'Расчет потерь в 4 оп части камеры по KEMA 
        Text53.Text = Val(Form1.Text22.Text)
        Text52.Text = Val(Form1.Text24.Text)

		'' вывод данных по времени таблицы   график давления
		skin = kiz + 1
		
		' The loop moves dudr(kiz+1..kin) into rr starting at rr(1). For example, kiz = 2 and kin
		' = 5 gives rr(1..3) = dudr(3..5). If kin is not above kiz, the loop does not run and
		' rr(1..3) keep whatever they held before.
		For i = skin To kin
			rr(i - kiz) = dudr(i)
		Next i
		
		
        ' These two slots are set after the loop, so they always hold the duzem and dtzem values,
        ' even if the loop already filled rr(4) or rr(5).
        rr(4) = mout
        rr(5) = stavrob
		Text34.Text = Val(rr(1))
		Text35.Text = Val(rr(2))
		Text36.Text = Val(rr(3))
		Text37.Text = Val(rr(4))
		Text38.Text = Val(rr(5))
		
		
		
		'' вывод данных по приведеной скорости и температуре таблица 1 - параметры жалюзи
		
		FileOpen(1, disk + "\rxvh.txt", OpenMode.Input)
		
		' rxvh.txt holds six ASS lines, then six tvh lines, then the Text43 value, then rformi, so
		' fourteen lines in all.
		For i = 1 To 6
			wstr = LineInput(1)
			ASS(i) = wstr
		Next i
		
		For i = 1 To 6
			wstr = LineInput(1)
            tvh(i) = wstr
		Next i
		wstr = LineInput(1)
		Text43.Text = Val(wstr)
		wstr = LineInput(1)
		rformi = Val(wstr)
        FileClose(1)
        Kill("c:" & "\rxvh.txt")
    End Sub
	
	''' <summary>
	''' Shows rows of the pressure table according to VidShemi. Scheme 2 shows the first three rows,
	''' scheme 3 shows all five, and schemes 1 and 4 hide the whole group. Any other value leaves
	''' visibility as set in the designer.
	''' </summary>
	Public Sub ViborFormi1()
		
		'VidShemi=1 Схема 1
		'VidShemi=2 Схема 2
		'VidShemi=3 Схема 3
		'VidShemi=4 Схема 4

        If VidShemi = 1 Then
            GroupBox2.Visible = False
            Label13.Visible = False
            Text34.Visible = False
            Label43.Visible = False
            Label14.Visible = False
            Text35.Visible = False
            Label44.Visible = False
            Label15.Visible = False
            Text36.Visible = False
            Label46.Visible = False
            Label16.Visible = False
            Text37.Visible = False
            Label45.Visible = False
            Label17.Visible = False
            Text38.Visible = False
            Label47.Visible = False
        End If
		
		If VidShemi = 2 Then
            GroupBox2.Visible = True
            Label13.Visible = True
            Text34.Visible = True
            Label43.Visible = True
            Label14.Visible = True
            Text35.Visible = True
            Label44.Visible = True
            Label15.Visible = True
            Text36.Visible = True
            Label46.Visible = True
            Label16.Visible = False
            Text37.Visible = False
            Label45.Visible = False
            Label17.Visible = False
            Text38.Visible = False
            Label47.Visible = False
		End If
		
		If VidShemi = 3 Then
            GroupBox2.Visible = True
            Label13.Visible = True
            Text34.Visible = True
            Label43.Visible = True
            Label14.Visible = True
            Text35.Visible = True
            Label44.Visible = True
            Label15.Visible = True
            Text36.Visible = True
            Label46.Visible = True
            Label16.Visible = True
            Text37.Visible = True
            Label45.Visible = True
            Label17.Visible = True
            Text38.Visible = True
            Label47.Visible = True
		End If
		
		If VidShemi = 4 Then
            GroupBox2.Visible = False
            Label13.Visible = False
            Text34.Visible = False
            Label43.Visible = False
            Label14.Visible = False
            Text35.Visible = False
            Label44.Visible = False
            Label15.Visible = False
            Text36.Visible = False
            Label46.Visible = False
            Label16.Visible = False
            Text37.Visible = False
            Label45.Visible = False
            Label17.Visible = False
            Text38.Visible = False
            Label47.Visible = False
		End If
		
	End Sub
	
	''' <summary>
	''' Chooses which time feeds Text51 according to is6. If is6 is not 1, 2 or 3, Text51 keeps its
	''' earlier text.
	''' </summary>
	Public Sub ViborFormi2()
		
		'   is6=1 Схема 1 и 3 пружина расчет по дн до ор отверсттия и по росчету в коллекторе до  скорости звука
		'   is6=2 Схема 1 и 3 пружина расчет по росчету в коллекторе до  скорости звука
		'   is6=3 Схема 4
        If is6 = 1 Then
            Label7.Visible = True
            Label11.Visible = True
            Text49.Visible = True
            Label32.Visible = True
            Label41.Visible = True
            Text50.Visible = True
            ' Text51 takes the smaller of the two times. For example, Text49 = 0.8 and Text50 =
            ' 1.2 give 0.8.
            If Val(Text49.Text) < Val(Text50.Text) Then
                Text51.Text = Val(Text49.Text)
            Else
                Text51.Text = Val(Text50.Text)
            End If
        End If
		
		If is6 = 2 Then
            Label7.Visible = False
            Label11.Visible = False
            Text49.Visible = False
            Label32.Visible = True
            Label41.Visible = True
            Text50.Visible = True
            ' Only Text50 is shown here, so Text51 follows it alone.
            Text51.Text = Val(Text50.Text)
		End If
		
		If is6 = 3 Then
            Label7.Visible = True
            Label11.Visible = True
            Text49.Visible = True
            Label32.Visible = False
            Label41.Visible = False
            Text50.Visible = False
            ' Only Text49 is shown here, so Text51 follows it alone.
            Text51.Text = Val(Text49.Text)
		End If
	End Sub
End Class
