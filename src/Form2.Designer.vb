Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.ConverterTabs = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TxtKilograms = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtMilligrams = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtTon = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TxtOunces = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CmbChoiceWeight = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtGrams = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtPound = New System.Windows.Forms.TextBox
        Me.TxtUnitNumberWeight = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TxtKilometer = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TxtDecimeter = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TxtMeter = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtCentimeter = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TxtMile = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TxtYard = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TxtInch = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.CmbChoiceLength = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TxtMillimeter = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TxtFoot = New System.Windows.Forms.TextBox
        Me.TxtUnitNumberLength = New System.Windows.Forms.TextBox
        Me.TabVolume = New System.Windows.Forms.TabPage
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TxtMilliliter = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TxtMegaliter = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TxtLiter = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TxtMicroliter = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TxtKiloliter = New System.Windows.Forms.TextBox
        Me.TxtTablespoon = New System.Windows.Forms.TextBox
        Me.TxtTeaspoon = New System.Windows.Forms.TextBox
        Me.TxtShot = New System.Windows.Forms.TextBox
        Me.TxtQuart = New System.Windows.Forms.TextBox
        Me.TxtPint = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TxtFluidOunce = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TxtFifth = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TxtDrum = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TxtBarrell = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.CmbChoiceVolume = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TxtGallon = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TxtCup = New System.Windows.Forms.TextBox
        Me.TxtUnitNumberVolume = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.TxtSpeedLight = New System.Windows.Forms.TextBox
        Me.TxtFeetSec = New System.Windows.Forms.TextBox
        Me.TxtCMSec = New System.Windows.Forms.TextBox
        Me.TxtKmHr = New System.Windows.Forms.TextBox
        Me.TxtMetersSec = New System.Windows.Forms.TextBox
        Me.TxtKnots = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TxtInchSec = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TxtMach = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TxtMMSec = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TxtMilesSec = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.CmbChoiceSpeed = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TxtMPH = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TxtKmSec = New System.Windows.Forms.TextBox
        Me.TxtUnitNumberSpeed = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.TxtReaumur = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TxtRankine = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TxtCelsius = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.CmbChoiceTemperature = New System.Windows.Forms.ComboBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TxtKelvin = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.TxtFahrenheit = New System.Windows.Forms.TextBox
        Me.TxtUnitNumberTemperature = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.TxtSquareYardSurvey = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.TxtSquareYard = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.TxtSquareMillimeter = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.TxtSquareMileSurvey = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.TxtSquareMileNautical = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.TxtSquareMile = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.TxtSquareMeter = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.TxtSquareMegameter = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.TxtSquareKilometer = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TxtSquareInchSurvey = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TxtSquareHectometer = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TxtSquareFurlong = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TxtSquareInch = New System.Windows.Forms.TextBox
        Me.TxtAcreSurvey = New System.Windows.Forms.TextBox
        Me.TxtAcre = New System.Windows.Forms.TextBox
        Me.TxtCityBlockEast = New System.Windows.Forms.TextBox
        Me.TxtSquareDecimeter = New System.Windows.Forms.TextBox
        Me.TxtCityBlockSouth = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.TxtSquareCentimeter = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.TxtSquareCubit = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.TxtSquareFootSurvey = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TxtSquareFoot = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.CmbChoiceArea = New System.Windows.Forms.ComboBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.TxtSquareDekamter = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.TxtCityBlockMidwest = New System.Windows.Forms.TextBox
        Me.TxtUnitNumberArea = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Lab3 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.TxtTotalYears = New System.Windows.Forms.TextBox
        Me.TxtTotalMonths = New System.Windows.Forms.TextBox
        Me.TxtTotalWeeks = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.TxtTotalDays = New System.Windows.Forms.TextBox
        Me.LblDays = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.DateTimePickerEndDate = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerStartDate = New System.Windows.Forms.DateTimePicker
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Label37 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ConverterTabs.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabVolume.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ConverterTabs
        '
        Me.ConverterTabs.Controls.Add(Me.TabPage1)
        Me.ConverterTabs.Controls.Add(Me.TabPage2)
        Me.ConverterTabs.Controls.Add(Me.TabVolume)
        Me.ConverterTabs.Controls.Add(Me.TabPage3)
        Me.ConverterTabs.Controls.Add(Me.TabPage4)
        Me.ConverterTabs.Controls.Add(Me.TabPage5)
        Me.ConverterTabs.Controls.Add(Me.TabPage6)
        Me.ConverterTabs.Location = New System.Drawing.Point(0, 24)
        Me.ConverterTabs.Name = "ConverterTabs"
        Me.ConverterTabs.SelectedIndex = 0
        Me.ConverterTabs.Size = New System.Drawing.Size(1322, 620)
        Me.ConverterTabs.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AllowDrop = True
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.Label101)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TxtKilograms)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.TxtMilligrams)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.TxtTon)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TxtOunces)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.CmbChoiceWeight)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TxtGrams)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TxtPound)
        Me.TabPage1.Controls.Add(Me.TxtUnitNumberWeight)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1314, 594)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Weight"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(982, 85)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(233, 91)
        Me.Label36.TabIndex = 137
        Me.Label36.Text = "1. Select the Unit that you want to convert from." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Select the number of thos" & _
            "e units." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Press the Enter Key" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. For mor" & _
            "e information, view Help Menu."
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(982, 11)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(259, 39)
        Me.Label101.TabIndex = 136
        Me.Label101.Text = "Hint: If the number in the results box extends beyond " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the right hand edge of the box, c" & _
            "lick inside the box " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and use the arrow key to move the cursor to the rig" & _
            "ht."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(22, 471)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 20)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Kilograms"
        '
        'TxtKilograms
        '
        Me.TxtKilograms.Location = New System.Drawing.Point(19, 499)
        Me.TxtKilograms.Name = "TxtKilograms"
        Me.TxtKilograms.ReadOnly = True
        Me.TxtKilograms.Size = New System.Drawing.Size(150, 20)
        Me.TxtKilograms.TabIndex = 32
        Me.TxtKilograms.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(23, 344)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 20)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Milligrams"
        '
        'TxtMilligrams
        '
        Me.TxtMilligrams.Location = New System.Drawing.Point(19, 372)
        Me.TxtMilligrams.Name = "TxtMilligrams"
        Me.TxtMilligrams.ReadOnly = True
        Me.TxtMilligrams.Size = New System.Drawing.Size(150, 20)
        Me.TxtMilligrams.TabIndex = 30
        Me.TxtMilligrams.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(23, 273)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 20)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Tons"
        '
        'TxtTon
        '
        Me.TxtTon.Location = New System.Drawing.Point(19, 301)
        Me.TxtTon.Name = "TxtTon"
        Me.TxtTon.ReadOnly = True
        Me.TxtTon.Size = New System.Drawing.Size(150, 20)
        Me.TxtTon.TabIndex = 28
        Me.TxtTon.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 20)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Ounces"
        '
        'TxtOunces
        '
        Me.TxtOunces.Location = New System.Drawing.Point(19, 174)
        Me.TxtOunces.Name = "TxtOunces"
        Me.TxtOunces.ReadOnly = True
        Me.TxtOunces.Size = New System.Drawing.Size(150, 20)
        Me.TxtOunces.TabIndex = 26
        Me.TxtOunces.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 20)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Unit to Convert From"
        '
        'CmbChoiceWeight
        '
        Me.CmbChoiceWeight.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbChoiceWeight.FormattingEnabled = True
        Me.CmbChoiceWeight.Items.AddRange(New Object() {"Grams", "Kilograms", "Milligrams", "Ounces", "Pounds", "Tons"})
        Me.CmbChoiceWeight.Location = New System.Drawing.Point(19, 56)
        Me.CmbChoiceWeight.Name = "CmbChoiceWeight"
        Me.CmbChoiceWeight.Size = New System.Drawing.Size(121, 21)
        Me.CmbChoiceWeight.Sorted = True
        Me.CmbChoiceWeight.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 409)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 20)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Grams"
        '
        'TxtGrams
        '
        Me.TxtGrams.Location = New System.Drawing.Point(19, 437)
        Me.TxtGrams.Name = "TxtGrams"
        Me.TxtGrams.ReadOnly = True
        Me.TxtGrams.Size = New System.Drawing.Size(150, 20)
        Me.TxtGrams.TabIndex = 23
        Me.TxtGrams.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(367, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(333, 26)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Ultimate Measurement Converter"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 210)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 20)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Lbs."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 20)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Number of Units"
        '
        'TxtPound
        '
        Me.TxtPound.Location = New System.Drawing.Point(19, 238)
        Me.TxtPound.Name = "TxtPound"
        Me.TxtPound.ReadOnly = True
        Me.TxtPound.Size = New System.Drawing.Size(150, 20)
        Me.TxtPound.TabIndex = 19
        Me.TxtPound.TabStop = False
        '
        'TxtUnitNumberWeight
        '
        Me.TxtUnitNumberWeight.Location = New System.Drawing.Point(19, 108)
        Me.TxtUnitNumberWeight.Name = "TxtUnitNumberWeight"
        Me.TxtUnitNumberWeight.Size = New System.Drawing.Size(150, 20)
        Me.TxtUnitNumberWeight.TabIndex = 18
        Me.TxtUnitNumberWeight.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label59)
        Me.TabPage2.Controls.Add(Me.Label99)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.TxtKilometer)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.TxtDecimeter)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.TxtMeter)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.TxtCentimeter)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.TxtMile)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.TxtYard)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.TxtInch)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.CmbChoiceLength)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.TxtMillimeter)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.TxtFoot)
        Me.TabPage2.Controls.Add(Me.TxtUnitNumberLength)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1314, 594)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Length"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(1002, 88)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(233, 91)
        Me.Label59.TabIndex = 138
        Me.Label59.Text = "1. Select the Unit that you want to convert from." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Select the number of thos" & _
            "e units." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Press the Enter Key" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. For mor" & _
            "e information, view Help Menu."
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(1002, 11)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(259, 39)
        Me.Label99.TabIndex = 135
        Me.Label99.Text = "Hint: If the number in the results box extends beyond " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the right hand edge of the box, c" & _
            "lick inside the box " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and use the arrow key to move the cursor to the rig" & _
            "ht."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(238, 441)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 20)
        Me.Label21.TabIndex = 56
        Me.Label21.Text = "Kilometers"
        '
        'TxtKilometer
        '
        Me.TxtKilometer.Location = New System.Drawing.Point(234, 469)
        Me.TxtKilometer.Name = "TxtKilometer"
        Me.TxtKilometer.ReadOnly = True
        Me.TxtKilometer.Size = New System.Drawing.Size(150, 20)
        Me.TxtKilometer.TabIndex = 55
        Me.TxtKilometer.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(239, 306)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 20)
        Me.Label20.TabIndex = 54
        Me.Label20.Text = "Decimeters"
        '
        'TxtDecimeter
        '
        Me.TxtDecimeter.Location = New System.Drawing.Point(234, 334)
        Me.TxtDecimeter.Name = "TxtDecimeter"
        Me.TxtDecimeter.ReadOnly = True
        Me.TxtDecimeter.Size = New System.Drawing.Size(150, 20)
        Me.TxtDecimeter.TabIndex = 53
        Me.TxtDecimeter.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(239, 373)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 20)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "Meters"
        '
        'TxtMeter
        '
        Me.TxtMeter.Location = New System.Drawing.Point(234, 401)
        Me.TxtMeter.Name = "TxtMeter"
        Me.TxtMeter.ReadOnly = True
        Me.TxtMeter.Size = New System.Drawing.Size(150, 20)
        Me.TxtMeter.TabIndex = 51
        Me.TxtMeter.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(237, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 20)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Centimeters"
        '
        'TxtCentimeter
        '
        Me.TxtCentimeter.Location = New System.Drawing.Point(234, 260)
        Me.TxtCentimeter.Name = "TxtCentimeter"
        Me.TxtCentimeter.ReadOnly = True
        Me.TxtCentimeter.Size = New System.Drawing.Size(150, 20)
        Me.TxtCentimeter.TabIndex = 49
        Me.TxtCentimeter.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(23, 368)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 20)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "Miles"
        '
        'TxtMile
        '
        Me.TxtMile.Location = New System.Drawing.Point(19, 396)
        Me.TxtMile.Name = "TxtMile"
        Me.TxtMile.ReadOnly = True
        Me.TxtMile.Size = New System.Drawing.Size(150, 20)
        Me.TxtMile.TabIndex = 47
        Me.TxtMile.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(23, 300)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 20)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "Yards"
        '
        'TxtYard
        '
        Me.TxtYard.Location = New System.Drawing.Point(19, 328)
        Me.TxtYard.Name = "TxtYard"
        Me.TxtYard.ReadOnly = True
        Me.TxtYard.Size = New System.Drawing.Size(150, 20)
        Me.TxtYard.TabIndex = 45
        Me.TxtYard.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(21, 159)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 20)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Inches"
        '
        'TxtInch
        '
        Me.TxtInch.Location = New System.Drawing.Point(19, 187)
        Me.TxtInch.Name = "TxtInch"
        Me.TxtInch.ReadOnly = True
        Me.TxtInch.Size = New System.Drawing.Size(150, 20)
        Me.TxtInch.TabIndex = 43
        Me.TxtInch.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(23, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(156, 20)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "Unit to Convert From"
        '
        'CmbChoiceLength
        '
        Me.CmbChoiceLength.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbChoiceLength.FormattingEnabled = True
        Me.CmbChoiceLength.Items.AddRange(New Object() {"Centimeter", "Decimeter", "Foot", "Inch", "Kilometer", "Meter", "Mile", "Millimeter", "Yard"})
        Me.CmbChoiceLength.Location = New System.Drawing.Point(19, 56)
        Me.CmbChoiceLength.Name = "CmbChoiceLength"
        Me.CmbChoiceLength.Size = New System.Drawing.Size(121, 21)
        Me.CmbChoiceLength.Sorted = True
        Me.CmbChoiceLength.TabIndex = 34
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(239, 159)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 20)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "Millimeters"
        '
        'TxtMillimeter
        '
        Me.TxtMillimeter.Location = New System.Drawing.Point(234, 187)
        Me.TxtMillimeter.Name = "TxtMillimeter"
        Me.TxtMillimeter.ReadOnly = True
        Me.TxtMillimeter.Size = New System.Drawing.Size(150, 20)
        Me.TxtMillimeter.TabIndex = 40
        Me.TxtMillimeter.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(367, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(333, 26)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "Ultimate Measurement Converter"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(22, 233)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 20)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Feet"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(23, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(124, 20)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Number of Units"
        '
        'TxtFoot
        '
        Me.TxtFoot.Location = New System.Drawing.Point(19, 261)
        Me.TxtFoot.Name = "TxtFoot"
        Me.TxtFoot.ReadOnly = True
        Me.TxtFoot.Size = New System.Drawing.Size(150, 20)
        Me.TxtFoot.TabIndex = 36
        Me.TxtFoot.TabStop = False
        '
        'TxtUnitNumberLength
        '
        Me.TxtUnitNumberLength.Location = New System.Drawing.Point(19, 108)
        Me.TxtUnitNumberLength.Name = "TxtUnitNumberLength"
        Me.TxtUnitNumberLength.Size = New System.Drawing.Size(150, 20)
        Me.TxtUnitNumberLength.TabIndex = 35
        Me.TxtUnitNumberLength.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabVolume
        '
        Me.TabVolume.Controls.Add(Me.Label92)
        Me.TabVolume.Controls.Add(Me.Label98)
        Me.TabVolume.Controls.Add(Me.Label38)
        Me.TabVolume.Controls.Add(Me.TxtMilliliter)
        Me.TabVolume.Controls.Add(Me.Label39)
        Me.TabVolume.Controls.Add(Me.TxtMegaliter)
        Me.TabVolume.Controls.Add(Me.Label40)
        Me.TabVolume.Controls.Add(Me.TxtLiter)
        Me.TabVolume.Controls.Add(Me.Label42)
        Me.TabVolume.Controls.Add(Me.TxtMicroliter)
        Me.TabVolume.Controls.Add(Me.Label43)
        Me.TabVolume.Controls.Add(Me.TxtKiloliter)
        Me.TabVolume.Controls.Add(Me.TxtTablespoon)
        Me.TabVolume.Controls.Add(Me.TxtTeaspoon)
        Me.TabVolume.Controls.Add(Me.TxtShot)
        Me.TabVolume.Controls.Add(Me.TxtQuart)
        Me.TabVolume.Controls.Add(Me.TxtPint)
        Me.TabVolume.Controls.Add(Me.Label35)
        Me.TabVolume.Controls.Add(Me.Label34)
        Me.TabVolume.Controls.Add(Me.Label33)
        Me.TabVolume.Controls.Add(Me.Label32)
        Me.TabVolume.Controls.Add(Me.Label31)
        Me.TabVolume.Controls.Add(Me.Label22)
        Me.TabVolume.Controls.Add(Me.TxtFluidOunce)
        Me.TabVolume.Controls.Add(Me.Label23)
        Me.TabVolume.Controls.Add(Me.TxtFifth)
        Me.TabVolume.Controls.Add(Me.Label24)
        Me.TabVolume.Controls.Add(Me.TxtDrum)
        Me.TabVolume.Controls.Add(Me.Label25)
        Me.TabVolume.Controls.Add(Me.TxtBarrell)
        Me.TabVolume.Controls.Add(Me.Label26)
        Me.TabVolume.Controls.Add(Me.CmbChoiceVolume)
        Me.TabVolume.Controls.Add(Me.Label27)
        Me.TabVolume.Controls.Add(Me.TxtGallon)
        Me.TabVolume.Controls.Add(Me.Label28)
        Me.TabVolume.Controls.Add(Me.Label29)
        Me.TabVolume.Controls.Add(Me.Label30)
        Me.TabVolume.Controls.Add(Me.TxtCup)
        Me.TabVolume.Controls.Add(Me.TxtUnitNumberVolume)
        Me.TabVolume.Location = New System.Drawing.Point(4, 22)
        Me.TabVolume.Name = "TabVolume"
        Me.TabVolume.Padding = New System.Windows.Forms.Padding(3)
        Me.TabVolume.Size = New System.Drawing.Size(1314, 594)
        Me.TabVolume.TabIndex = 2
        Me.TabVolume.Text = "Volume (Liquid)"
        Me.TabVolume.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(994, 111)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(233, 91)
        Me.Label92.TabIndex = 138
        Me.Label92.Text = "1. Select the Unit that you want to convert from." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Select the number of thos" & _
            "e units." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Press the Enter Key" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. For mor" & _
            "e information, view Help Menu."
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(994, 11)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(259, 39)
        Me.Label98.TabIndex = 135
        Me.Label98.Text = "Hint: If the number in the results box extends beyond " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the right hand edge of the box, c" & _
            "lick inside the box " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and use the arrow key to move the cursor to the rig" & _
            "ht."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(375, 226)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(59, 20)
        Me.Label38.TabIndex = 72
        Me.Label38.Text = "Milliliter"
        '
        'TxtMilliliter
        '
        Me.TxtMilliliter.Location = New System.Drawing.Point(372, 254)
        Me.TxtMilliliter.Name = "TxtMilliliter"
        Me.TxtMilliliter.ReadOnly = True
        Me.TxtMilliliter.Size = New System.Drawing.Size(150, 20)
        Me.TxtMilliliter.TabIndex = 71
        Me.TxtMilliliter.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(376, 445)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(74, 20)
        Me.Label39.TabIndex = 70
        Me.Label39.Text = "Megaliter"
        '
        'TxtMegaliter
        '
        Me.TxtMegaliter.Location = New System.Drawing.Point(372, 473)
        Me.TxtMegaliter.Name = "TxtMegaliter"
        Me.TxtMegaliter.ReadOnly = True
        Me.TxtMegaliter.Size = New System.Drawing.Size(150, 20)
        Me.TxtMegaliter.TabIndex = 69
        Me.TxtMegaliter.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(375, 297)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(40, 20)
        Me.Label40.TabIndex = 68
        Me.Label40.Text = "Liter"
        '
        'TxtLiter
        '
        Me.TxtLiter.Location = New System.Drawing.Point(372, 325)
        Me.TxtLiter.Name = "TxtLiter"
        Me.TxtLiter.ReadOnly = True
        Me.TxtLiter.Size = New System.Drawing.Size(150, 20)
        Me.TxtLiter.TabIndex = 67
        Me.TxtLiter.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(375, 150)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 20)
        Me.Label42.TabIndex = 64
        Me.Label42.Text = "Microliter"
        '
        'TxtMicroliter
        '
        Me.TxtMicroliter.Location = New System.Drawing.Point(372, 178)
        Me.TxtMicroliter.Name = "TxtMicroliter"
        Me.TxtMicroliter.ReadOnly = True
        Me.TxtMicroliter.Size = New System.Drawing.Size(150, 20)
        Me.TxtMicroliter.TabIndex = 63
        Me.TxtMicroliter.TabStop = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(375, 372)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(59, 20)
        Me.Label43.TabIndex = 62
        Me.Label43.Text = "Kiloliter"
        '
        'TxtKiloliter
        '
        Me.TxtKiloliter.Location = New System.Drawing.Point(372, 400)
        Me.TxtKiloliter.Name = "TxtKiloliter"
        Me.TxtKiloliter.ReadOnly = True
        Me.TxtKiloliter.Size = New System.Drawing.Size(150, 20)
        Me.TxtKiloliter.TabIndex = 61
        Me.TxtKiloliter.TabStop = False
        '
        'TxtTablespoon
        '
        Me.TxtTablespoon.Location = New System.Drawing.Point(19, 254)
        Me.TxtTablespoon.Name = "TxtTablespoon"
        Me.TxtTablespoon.ReadOnly = True
        Me.TxtTablespoon.Size = New System.Drawing.Size(150, 20)
        Me.TxtTablespoon.TabIndex = 60
        '
        'TxtTeaspoon
        '
        Me.TxtTeaspoon.Location = New System.Drawing.Point(19, 178)
        Me.TxtTeaspoon.Name = "TxtTeaspoon"
        Me.TxtTeaspoon.ReadOnly = True
        Me.TxtTeaspoon.Size = New System.Drawing.Size(150, 20)
        Me.TxtTeaspoon.TabIndex = 59
        '
        'TxtShot
        '
        Me.TxtShot.Location = New System.Drawing.Point(19, 400)
        Me.TxtShot.Name = "TxtShot"
        Me.TxtShot.ReadOnly = True
        Me.TxtShot.Size = New System.Drawing.Size(150, 20)
        Me.TxtShot.TabIndex = 58
        '
        'TxtQuart
        '
        Me.TxtQuart.Location = New System.Drawing.Point(190, 254)
        Me.TxtQuart.Name = "TxtQuart"
        Me.TxtQuart.ReadOnly = True
        Me.TxtQuart.Size = New System.Drawing.Size(150, 20)
        Me.TxtQuart.TabIndex = 57
        '
        'TxtPint
        '
        Me.TxtPint.Location = New System.Drawing.Point(19, 539)
        Me.TxtPint.Name = "TxtPint"
        Me.TxtPint.ReadOnly = True
        Me.TxtPint.Size = New System.Drawing.Size(150, 20)
        Me.TxtPint.TabIndex = 56
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(22, 150)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 20)
        Me.Label35.TabIndex = 55
        Me.Label35.Text = "Teaspoon"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(23, 226)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(92, 20)
        Me.Label34.TabIndex = 54
        Me.Label34.Text = "Tablespoon"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(22, 372)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(43, 20)
        Me.Label33.TabIndex = 53
        Me.Label33.Text = "Shot"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(194, 226)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(49, 20)
        Me.Label32.TabIndex = 52
        Me.Label32.Text = "Quart"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(22, 511)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(36, 20)
        Me.Label31.TabIndex = 51
        Me.Label31.Text = "Pint"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(22, 297)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 20)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "Ounce"
        '
        'TxtFluidOunce
        '
        Me.TxtFluidOunce.Location = New System.Drawing.Point(19, 325)
        Me.TxtFluidOunce.Name = "TxtFluidOunce"
        Me.TxtFluidOunce.ReadOnly = True
        Me.TxtFluidOunce.Size = New System.Drawing.Size(150, 20)
        Me.TxtFluidOunce.TabIndex = 49
        Me.TxtFluidOunce.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(194, 150)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 20)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Fifth"
        '
        'TxtFifth
        '
        Me.TxtFifth.Location = New System.Drawing.Point(190, 178)
        Me.TxtFifth.Name = "TxtFifth"
        Me.TxtFifth.ReadOnly = True
        Me.TxtFifth.Size = New System.Drawing.Size(150, 20)
        Me.TxtFifth.TabIndex = 47
        Me.TxtFifth.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(194, 445)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 20)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "Drum"
        '
        'TxtDrum
        '
        Me.TxtDrum.Location = New System.Drawing.Point(190, 473)
        Me.TxtDrum.Name = "TxtDrum"
        Me.TxtDrum.ReadOnly = True
        Me.TxtDrum.Size = New System.Drawing.Size(150, 20)
        Me.TxtDrum.TabIndex = 45
        Me.TxtDrum.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(192, 372)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(54, 20)
        Me.Label25.TabIndex = 44
        Me.Label25.Text = "Barrell"
        '
        'TxtBarrell
        '
        Me.TxtBarrell.Location = New System.Drawing.Point(190, 400)
        Me.TxtBarrell.Name = "TxtBarrell"
        Me.TxtBarrell.ReadOnly = True
        Me.TxtBarrell.Size = New System.Drawing.Size(150, 20)
        Me.TxtBarrell.TabIndex = 43
        Me.TxtBarrell.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(23, 30)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(156, 20)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "Unit to Convert From"
        '
        'CmbChoiceVolume
        '
        Me.CmbChoiceVolume.AutoCompleteCustomSource.AddRange(New String() {"Fluid Ounce", "Mililiter", ""})
        Me.CmbChoiceVolume.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbChoiceVolume.FormattingEnabled = True
        Me.CmbChoiceVolume.Items.AddRange(New Object() {"Barrell (US Liquid)", "Cup", "Drum (US Petroleum)", "Fifth", "Gallon", "Kiloliter", "Liter", "Megaliter", "Microliter", "Milliliter", "Ounce", "Pint", "Quart", "Shot", "Tablespoon", "Teaspoon"})
        Me.CmbChoiceVolume.Location = New System.Drawing.Point(19, 56)
        Me.CmbChoiceVolume.Name = "CmbChoiceVolume"
        Me.CmbChoiceVolume.Size = New System.Drawing.Size(121, 21)
        Me.CmbChoiceVolume.Sorted = True
        Me.CmbChoiceVolume.TabIndex = 34
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(195, 297)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 20)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "Gallon"
        '
        'TxtGallon
        '
        Me.TxtGallon.Location = New System.Drawing.Point(190, 325)
        Me.TxtGallon.Name = "TxtGallon"
        Me.TxtGallon.ReadOnly = True
        Me.TxtGallon.Size = New System.Drawing.Size(150, 20)
        Me.TxtGallon.TabIndex = 40
        Me.TxtGallon.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(367, 11)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(333, 26)
        Me.Label28.TabIndex = 39
        Me.Label28.Text = "Ultimate Measurement Converter"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(21, 445)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 20)
        Me.Label29.TabIndex = 38
        Me.Label29.Text = "Cup"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(23, 80)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(124, 20)
        Me.Label30.TabIndex = 37
        Me.Label30.Text = "Number of Units"
        '
        'TxtCup
        '
        Me.TxtCup.Location = New System.Drawing.Point(19, 473)
        Me.TxtCup.Name = "TxtCup"
        Me.TxtCup.ReadOnly = True
        Me.TxtCup.Size = New System.Drawing.Size(150, 20)
        Me.TxtCup.TabIndex = 36
        Me.TxtCup.TabStop = False
        '
        'TxtUnitNumberVolume
        '
        Me.TxtUnitNumberVolume.Location = New System.Drawing.Point(19, 108)
        Me.TxtUnitNumberVolume.Name = "TxtUnitNumberVolume"
        Me.TxtUnitNumberVolume.Size = New System.Drawing.Size(150, 20)
        Me.TxtUnitNumberVolume.TabIndex = 35
        Me.TxtUnitNumberVolume.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label100)
        Me.TabPage3.Controls.Add(Me.Label97)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.TxtSpeedLight)
        Me.TabPage3.Controls.Add(Me.TxtFeetSec)
        Me.TabPage3.Controls.Add(Me.TxtCMSec)
        Me.TabPage3.Controls.Add(Me.TxtKmHr)
        Me.TabPage3.Controls.Add(Me.TxtMetersSec)
        Me.TabPage3.Controls.Add(Me.TxtKnots)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.TxtInchSec)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.TxtMach)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.TxtMMSec)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.TxtMilesSec)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.CmbChoiceSpeed)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.TxtMPH)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.TxtKmSec)
        Me.TabPage3.Controls.Add(Me.TxtUnitNumberSpeed)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1314, 594)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Speed"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(952, 111)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(233, 91)
        Me.Label100.TabIndex = 138
        Me.Label100.Text = "1. Select the Unit that you want to convert from." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Select the number of thos" & _
            "e units." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Press the Enter Key" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. For mor" & _
            "e information, view Help Menu."
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(952, 11)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(259, 39)
        Me.Label97.TabIndex = 135
        Me.Label97.Text = "Hint: If the number in the results box extends beyond " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the right hand edge of the box, c" & _
            "lick inside the box " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and use the arrow key to move the cursor to the rig" & _
            "ht."
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(195, 507)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(113, 20)
        Me.Label44.TabIndex = 101
        Me.Label44.Text = "Speed of Light"
        '
        'TxtSpeedLight
        '
        Me.TxtSpeedLight.Location = New System.Drawing.Point(199, 535)
        Me.TxtSpeedLight.Name = "TxtSpeedLight"
        Me.TxtSpeedLight.ReadOnly = True
        Me.TxtSpeedLight.Size = New System.Drawing.Size(150, 20)
        Me.TxtSpeedLight.TabIndex = 100
        Me.TxtSpeedLight.TabStop = False
        '
        'TxtFeetSec
        '
        Me.TxtFeetSec.Location = New System.Drawing.Point(19, 535)
        Me.TxtFeetSec.Name = "TxtFeetSec"
        Me.TxtFeetSec.ReadOnly = True
        Me.TxtFeetSec.Size = New System.Drawing.Size(150, 20)
        Me.TxtFeetSec.TabIndex = 98
        '
        'TxtCMSec
        '
        Me.TxtCMSec.Location = New System.Drawing.Point(19, 249)
        Me.TxtCMSec.Name = "TxtCMSec"
        Me.TxtCMSec.ReadOnly = True
        Me.TxtCMSec.Size = New System.Drawing.Size(150, 20)
        Me.TxtCMSec.TabIndex = 97
        '
        'TxtKmHr
        '
        Me.TxtKmHr.Location = New System.Drawing.Point(199, 317)
        Me.TxtKmHr.Name = "TxtKmHr"
        Me.TxtKmHr.ReadOnly = True
        Me.TxtKmHr.Size = New System.Drawing.Size(150, 20)
        Me.TxtKmHr.TabIndex = 96
        '
        'TxtMetersSec
        '
        Me.TxtMetersSec.Location = New System.Drawing.Point(19, 317)
        Me.TxtMetersSec.Name = "TxtMetersSec"
        Me.TxtMetersSec.ReadOnly = True
        Me.TxtMetersSec.Size = New System.Drawing.Size(150, 20)
        Me.TxtMetersSec.TabIndex = 95
        '
        'TxtKnots
        '
        Me.TxtKnots.Location = New System.Drawing.Point(199, 390)
        Me.TxtKnots.Name = "TxtKnots"
        Me.TxtKnots.ReadOnly = True
        Me.TxtKnots.Size = New System.Drawing.Size(150, 20)
        Me.TxtKnots.TabIndex = 94
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(15, 221)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(119, 20)
        Me.Label45.TabIndex = 93
        Me.Label45.Text = "Centimeter/Sec"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(15, 507)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(74, 20)
        Me.Label46.TabIndex = 92
        Me.Label46.Text = "Feet/Sec"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(195, 289)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(96, 20)
        Me.Label47.TabIndex = 91
        Me.Label47.Text = "Kilometer/Hr"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(15, 289)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(90, 20)
        Me.Label48.TabIndex = 90
        Me.Label48.Text = "Meters/Sec"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(195, 362)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(50, 20)
        Me.Label49.TabIndex = 89
        Me.Label49.Text = "Knots"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(15, 430)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(72, 20)
        Me.Label50.TabIndex = 88
        Me.Label50.Text = "Inch/Sec"
        '
        'TxtInchSec
        '
        Me.TxtInchSec.Location = New System.Drawing.Point(19, 458)
        Me.TxtInchSec.Name = "TxtInchSec"
        Me.TxtInchSec.ReadOnly = True
        Me.TxtInchSec.Size = New System.Drawing.Size(150, 20)
        Me.TxtInchSec.TabIndex = 87
        Me.TxtInchSec.TabStop = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(195, 430)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(176, 20)
        Me.Label51.TabIndex = 86
        Me.Label51.Text = "Mach / Speed of Sound"
        '
        'TxtMach
        '
        Me.TxtMach.Location = New System.Drawing.Point(199, 458)
        Me.TxtMach.Name = "TxtMach"
        Me.TxtMach.ReadOnly = True
        Me.TxtMach.Size = New System.Drawing.Size(150, 20)
        Me.TxtMach.TabIndex = 85
        Me.TxtMach.TabStop = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(15, 152)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(107, 20)
        Me.Label52.TabIndex = 84
        Me.Label52.Text = "Millimeter/Sec"
        '
        'TxtMMSec
        '
        Me.TxtMMSec.Location = New System.Drawing.Point(19, 180)
        Me.TxtMMSec.Name = "TxtMMSec"
        Me.TxtMMSec.ReadOnly = True
        Me.TxtMMSec.Size = New System.Drawing.Size(150, 20)
        Me.TxtMMSec.TabIndex = 83
        Me.TxtMMSec.TabStop = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(195, 152)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 20)
        Me.Label53.TabIndex = 82
        Me.Label53.Text = "Miles/Sec"
        '
        'TxtMilesSec
        '
        Me.TxtMilesSec.Location = New System.Drawing.Point(199, 180)
        Me.TxtMilesSec.Name = "TxtMilesSec"
        Me.TxtMilesSec.ReadOnly = True
        Me.TxtMilesSec.Size = New System.Drawing.Size(150, 20)
        Me.TxtMilesSec.TabIndex = 81
        Me.TxtMilesSec.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(23, 30)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(156, 20)
        Me.Label54.TabIndex = 80
        Me.Label54.Text = "Unit to Convert From"
        '
        'CmbChoiceSpeed
        '
        Me.CmbChoiceSpeed.AutoCompleteCustomSource.AddRange(New String() {"Fluid Ounce", "Mililiter", ""})
        Me.CmbChoiceSpeed.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbChoiceSpeed.FormattingEnabled = True
        Me.CmbChoiceSpeed.Items.AddRange(New Object() {"Centimeters/Second", "Feet/Second", "Inches/Second", "Kilometer/Hour", "Kilometers/Second", "Knots", "Mach", "Meters/Second", "Miles Per Hour", "Miles/Second", "Millimeters/Second", "Speed of Light (Vacuum)", "Speed of Sound (Air)"})
        Me.CmbChoiceSpeed.Location = New System.Drawing.Point(19, 56)
        Me.CmbChoiceSpeed.Name = "CmbChoiceSpeed"
        Me.CmbChoiceSpeed.Size = New System.Drawing.Size(121, 21)
        Me.CmbChoiceSpeed.Sorted = True
        Me.CmbChoiceSpeed.TabIndex = 72
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(195, 221)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(66, 20)
        Me.Label55.TabIndex = 79
        Me.Label55.Text = "Miles/Hr"
        '
        'TxtMPH
        '
        Me.TxtMPH.Location = New System.Drawing.Point(199, 249)
        Me.TxtMPH.Name = "TxtMPH"
        Me.TxtMPH.ReadOnly = True
        Me.TxtMPH.Size = New System.Drawing.Size(150, 20)
        Me.TxtMPH.TabIndex = 78
        Me.TxtMPH.TabStop = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(374, 11)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(333, 26)
        Me.Label56.TabIndex = 77
        Me.Label56.Text = "Ultimate Measurement Converter"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(15, 362)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(107, 20)
        Me.Label57.TabIndex = 76
        Me.Label57.Text = "Kilometer/Sec"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(17, 80)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(124, 20)
        Me.Label58.TabIndex = 75
        Me.Label58.Text = "Number of Units"
        '
        'TxtKmSec
        '
        Me.TxtKmSec.Location = New System.Drawing.Point(19, 390)
        Me.TxtKmSec.Name = "TxtKmSec"
        Me.TxtKmSec.ReadOnly = True
        Me.TxtKmSec.Size = New System.Drawing.Size(150, 20)
        Me.TxtKmSec.TabIndex = 74
        Me.TxtKmSec.TabStop = False
        '
        'TxtUnitNumberSpeed
        '
        Me.TxtUnitNumberSpeed.Location = New System.Drawing.Point(19, 108)
        Me.TxtUnitNumberSpeed.Name = "TxtUnitNumberSpeed"
        Me.TxtUnitNumberSpeed.Size = New System.Drawing.Size(150, 20)
        Me.TxtUnitNumberSpeed.TabIndex = 73
        Me.TxtUnitNumberSpeed.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label102)
        Me.TabPage4.Controls.Add(Me.Label94)
        Me.TabPage4.Controls.Add(Me.Label62)
        Me.TabPage4.Controls.Add(Me.TxtReaumur)
        Me.TabPage4.Controls.Add(Me.Label63)
        Me.TabPage4.Controls.Add(Me.TxtRankine)
        Me.TabPage4.Controls.Add(Me.Label64)
        Me.TabPage4.Controls.Add(Me.TxtCelsius)
        Me.TabPage4.Controls.Add(Me.Label65)
        Me.TabPage4.Controls.Add(Me.CmbChoiceTemperature)
        Me.TabPage4.Controls.Add(Me.Label66)
        Me.TabPage4.Controls.Add(Me.TxtKelvin)
        Me.TabPage4.Controls.Add(Me.Label67)
        Me.TabPage4.Controls.Add(Me.Label68)
        Me.TabPage4.Controls.Add(Me.Label69)
        Me.TabPage4.Controls.Add(Me.TxtFahrenheit)
        Me.TabPage4.Controls.Add(Me.TxtUnitNumberTemperature)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1314, 594)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Temperature"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(1007, 111)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(233, 91)
        Me.Label102.TabIndex = 138
        Me.Label102.Text = "1. Select the Unit that you want to convert from." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Select the number of thos" & _
            "e units." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Press the Enter Key" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. For mor" & _
            "e information, view Help Menu."
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(1007, 20)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(259, 39)
        Me.Label94.TabIndex = 135
        Me.Label94.Text = "Hint: If the number in the results box extends beyond " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the right hand edge of the box, c" & _
            "lick inside the box " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and use the arrow key to move the cursor to the rig" & _
            "ht."
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(23, 365)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(75, 20)
        Me.Label62.TabIndex = 71
        Me.Label62.Text = "Reaumur"
        '
        'TxtReaumur
        '
        Me.TxtReaumur.Location = New System.Drawing.Point(19, 393)
        Me.TxtReaumur.Name = "TxtReaumur"
        Me.TxtReaumur.ReadOnly = True
        Me.TxtReaumur.Size = New System.Drawing.Size(150, 20)
        Me.TxtReaumur.TabIndex = 70
        Me.TxtReaumur.TabStop = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(23, 289)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(68, 20)
        Me.Label63.TabIndex = 69
        Me.Label63.Text = "Rankine"
        '
        'TxtRankine
        '
        Me.TxtRankine.Location = New System.Drawing.Point(19, 317)
        Me.TxtRankine.Name = "TxtRankine"
        Me.TxtRankine.ReadOnly = True
        Me.TxtRankine.Size = New System.Drawing.Size(150, 20)
        Me.TxtRankine.TabIndex = 68
        Me.TxtRankine.TabStop = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(21, 152)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(60, 20)
        Me.Label64.TabIndex = 67
        Me.Label64.Text = "Celsius"
        '
        'TxtCelsius
        '
        Me.TxtCelsius.Location = New System.Drawing.Point(19, 180)
        Me.TxtCelsius.Name = "TxtCelsius"
        Me.TxtCelsius.ReadOnly = True
        Me.TxtCelsius.Size = New System.Drawing.Size(150, 20)
        Me.TxtCelsius.TabIndex = 66
        Me.TxtCelsius.TabStop = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(23, 30)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(156, 20)
        Me.Label65.TabIndex = 65
        Me.Label65.Text = "Unit to Convert From"
        '
        'CmbChoiceTemperature
        '
        Me.CmbChoiceTemperature.AutoCompleteCustomSource.AddRange(New String() {"Celcius", "Fahrenheit", "Rankine", "Reaumur", "kelvin"})
        Me.CmbChoiceTemperature.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbChoiceTemperature.FormattingEnabled = True
        Me.CmbChoiceTemperature.Items.AddRange(New Object() {"Celsius", "Fahrenheit", "kelvin", "Rankine", "Reaumur"})
        Me.CmbChoiceTemperature.Location = New System.Drawing.Point(19, 56)
        Me.CmbChoiceTemperature.Name = "CmbChoiceTemperature"
        Me.CmbChoiceTemperature.Size = New System.Drawing.Size(121, 21)
        Me.CmbChoiceTemperature.Sorted = True
        Me.CmbChoiceTemperature.TabIndex = 57
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(24, 443)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(48, 20)
        Me.Label66.TabIndex = 64
        Me.Label66.Text = "kelvin"
        '
        'TxtKelvin
        '
        Me.TxtKelvin.Location = New System.Drawing.Point(19, 471)
        Me.TxtKelvin.Name = "TxtKelvin"
        Me.TxtKelvin.ReadOnly = True
        Me.TxtKelvin.Size = New System.Drawing.Size(150, 20)
        Me.TxtKelvin.TabIndex = 63
        Me.TxtKelvin.TabStop = False
        '
        'Label67
        '
        Me.Label67.AllowDrop = True
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(367, 11)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(333, 26)
        Me.Label67.TabIndex = 62
        Me.Label67.Text = "Ultimate Measurement Converter"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(22, 219)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(86, 20)
        Me.Label68.TabIndex = 61
        Me.Label68.Text = "Fahrenheit"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(23, 80)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(124, 20)
        Me.Label69.TabIndex = 60
        Me.Label69.Text = "Number of Units"
        '
        'TxtFahrenheit
        '
        Me.TxtFahrenheit.Location = New System.Drawing.Point(19, 247)
        Me.TxtFahrenheit.Name = "TxtFahrenheit"
        Me.TxtFahrenheit.ReadOnly = True
        Me.TxtFahrenheit.Size = New System.Drawing.Size(150, 20)
        Me.TxtFahrenheit.TabIndex = 59
        Me.TxtFahrenheit.TabStop = False
        '
        'TxtUnitNumberTemperature
        '
        Me.TxtUnitNumberTemperature.Location = New System.Drawing.Point(19, 108)
        Me.TxtUnitNumberTemperature.Name = "TxtUnitNumberTemperature"
        Me.TxtUnitNumberTemperature.Size = New System.Drawing.Size(150, 20)
        Me.TxtUnitNumberTemperature.TabIndex = 58
        Me.TxtUnitNumberTemperature.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label103)
        Me.TabPage5.Controls.Add(Me.Label93)
        Me.TabPage5.Controls.Add(Me.Label96)
        Me.TabPage5.Controls.Add(Me.TxtSquareYardSurvey)
        Me.TabPage5.Controls.Add(Me.Label95)
        Me.TabPage5.Controls.Add(Me.TxtSquareYard)
        Me.TabPage5.Controls.Add(Me.Label91)
        Me.TabPage5.Controls.Add(Me.TxtSquareMillimeter)
        Me.TabPage5.Controls.Add(Me.Label90)
        Me.TabPage5.Controls.Add(Me.TxtSquareMileSurvey)
        Me.TabPage5.Controls.Add(Me.Label89)
        Me.TabPage5.Controls.Add(Me.TxtSquareMileNautical)
        Me.TabPage5.Controls.Add(Me.Label88)
        Me.TabPage5.Controls.Add(Me.TxtSquareMile)
        Me.TabPage5.Controls.Add(Me.Label87)
        Me.TabPage5.Controls.Add(Me.TxtSquareMeter)
        Me.TabPage5.Controls.Add(Me.Label86)
        Me.TabPage5.Controls.Add(Me.TxtSquareMegameter)
        Me.TabPage5.Controls.Add(Me.Label85)
        Me.TabPage5.Controls.Add(Me.TxtSquareKilometer)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.TxtSquareInchSurvey)
        Me.TabPage5.Controls.Add(Me.Label60)
        Me.TabPage5.Controls.Add(Me.TxtSquareHectometer)
        Me.TabPage5.Controls.Add(Me.Label61)
        Me.TabPage5.Controls.Add(Me.TxtSquareFurlong)
        Me.TabPage5.Controls.Add(Me.Label70)
        Me.TabPage5.Controls.Add(Me.TxtSquareInch)
        Me.TabPage5.Controls.Add(Me.TxtAcreSurvey)
        Me.TabPage5.Controls.Add(Me.TxtAcre)
        Me.TabPage5.Controls.Add(Me.TxtCityBlockEast)
        Me.TabPage5.Controls.Add(Me.TxtSquareDecimeter)
        Me.TabPage5.Controls.Add(Me.TxtCityBlockSouth)
        Me.TabPage5.Controls.Add(Me.Label71)
        Me.TabPage5.Controls.Add(Me.Label72)
        Me.TabPage5.Controls.Add(Me.Label73)
        Me.TabPage5.Controls.Add(Me.Label74)
        Me.TabPage5.Controls.Add(Me.Label75)
        Me.TabPage5.Controls.Add(Me.Label76)
        Me.TabPage5.Controls.Add(Me.TxtSquareCentimeter)
        Me.TabPage5.Controls.Add(Me.Label77)
        Me.TabPage5.Controls.Add(Me.TxtSquareCubit)
        Me.TabPage5.Controls.Add(Me.Label78)
        Me.TabPage5.Controls.Add(Me.TxtSquareFootSurvey)
        Me.TabPage5.Controls.Add(Me.Label79)
        Me.TabPage5.Controls.Add(Me.TxtSquareFoot)
        Me.TabPage5.Controls.Add(Me.Label80)
        Me.TabPage5.Controls.Add(Me.CmbChoiceArea)
        Me.TabPage5.Controls.Add(Me.Label81)
        Me.TabPage5.Controls.Add(Me.TxtSquareDekamter)
        Me.TabPage5.Controls.Add(Me.Label82)
        Me.TabPage5.Controls.Add(Me.Label83)
        Me.TabPage5.Controls.Add(Me.Label84)
        Me.TabPage5.Controls.Add(Me.TxtCityBlockMidwest)
        Me.TabPage5.Controls.Add(Me.TxtUnitNumberArea)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1314, 594)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Area"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(919, 111)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(233, 91)
        Me.Label103.TabIndex = 138
        Me.Label103.Text = "1. Select the Unit that you want to convert from." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Select the number of thos" & _
            "e units." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Press the Enter Key" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. For mor" & _
            "e information, view Help Menu."
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(919, 15)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(259, 39)
        Me.Label93.TabIndex = 134
        Me.Label93.Text = "Hint: If the number in the results box extends beyond " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the right hand edge of the box, c" & _
            "lick inside the box " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and use the arrow key to move the cursor to the rig" & _
            "ht."
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(652, 482)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(161, 20)
        Me.Label96.TabIndex = 133
        Me.Label96.Text = "Square Yard (Survey)"
        '
        'TxtSquareYardSurvey
        '
        Me.TxtSquareYardSurvey.Location = New System.Drawing.Point(656, 510)
        Me.TxtSquareYardSurvey.Name = "TxtSquareYardSurvey"
        Me.TxtSquareYardSurvey.ReadOnly = True
        Me.TxtSquareYardSurvey.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareYardSurvey.TabIndex = 132
        Me.TxtSquareYardSurvey.TabStop = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(652, 414)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(99, 20)
        Me.Label95.TabIndex = 131
        Me.Label95.Text = "Square Yard"
        '
        'TxtSquareYard
        '
        Me.TxtSquareYard.Location = New System.Drawing.Point(656, 442)
        Me.TxtSquareYard.Name = "TxtSquareYard"
        Me.TxtSquareYard.ReadOnly = True
        Me.TxtSquareYard.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareYard.TabIndex = 130
        Me.TxtSquareYard.TabStop = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(652, 348)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(131, 20)
        Me.Label91.TabIndex = 123
        Me.Label91.Text = "Square Millimeter"
        '
        'TxtSquareMillimeter
        '
        Me.TxtSquareMillimeter.Location = New System.Drawing.Point(656, 376)
        Me.TxtSquareMillimeter.Name = "TxtSquareMillimeter"
        Me.TxtSquareMillimeter.ReadOnly = True
        Me.TxtSquareMillimeter.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareMillimeter.TabIndex = 122
        Me.TxtSquareMillimeter.TabStop = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(652, 280)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(243, 20)
        Me.Label90.TabIndex = 121
        Me.Label90.Text = "Square Mile (Survey, US Statute)"
        '
        'TxtSquareMileSurvey
        '
        Me.TxtSquareMileSurvey.Location = New System.Drawing.Point(656, 308)
        Me.TxtSquareMileSurvey.Name = "TxtSquareMileSurvey"
        Me.TxtSquareMileSurvey.ReadOnly = True
        Me.TxtSquareMileSurvey.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareMileSurvey.TabIndex = 120
        Me.TxtSquareMileSurvey.TabStop = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(652, 217)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(164, 20)
        Me.Label89.TabIndex = 119
        Me.Label89.Text = "Square Mile (Nautical)"
        '
        'TxtSquareMileNautical
        '
        Me.TxtSquareMileNautical.Location = New System.Drawing.Point(656, 245)
        Me.TxtSquareMileNautical.Name = "TxtSquareMileNautical"
        Me.TxtSquareMileNautical.ReadOnly = True
        Me.TxtSquareMileNautical.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareMileNautical.TabIndex = 118
        Me.TxtSquareMileNautical.TabStop = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(652, 151)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(93, 20)
        Me.Label88.TabIndex = 117
        Me.Label88.Text = "Square Mile"
        '
        'TxtSquareMile
        '
        Me.TxtSquareMile.Location = New System.Drawing.Point(656, 179)
        Me.TxtSquareMile.Name = "TxtSquareMile"
        Me.TxtSquareMile.ReadOnly = True
        Me.TxtSquareMile.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareMile.TabIndex = 116
        Me.TxtSquareMile.TabStop = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(442, 482)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(106, 20)
        Me.Label87.TabIndex = 115
        Me.Label87.Text = "Square Meter"
        '
        'TxtSquareMeter
        '
        Me.TxtSquareMeter.Location = New System.Drawing.Point(446, 510)
        Me.TxtSquareMeter.Name = "TxtSquareMeter"
        Me.TxtSquareMeter.ReadOnly = True
        Me.TxtSquareMeter.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareMeter.TabIndex = 114
        Me.TxtSquareMeter.TabStop = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(442, 414)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(146, 20)
        Me.Label86.TabIndex = 113
        Me.Label86.Text = "Square Megameter"
        '
        'TxtSquareMegameter
        '
        Me.TxtSquareMegameter.Location = New System.Drawing.Point(445, 442)
        Me.TxtSquareMegameter.Name = "TxtSquareMegameter"
        Me.TxtSquareMegameter.ReadOnly = True
        Me.TxtSquareMegameter.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareMegameter.TabIndex = 112
        Me.TxtSquareMegameter.TabStop = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(442, 348)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(131, 20)
        Me.Label85.TabIndex = 111
        Me.Label85.Text = "Square Kilometer"
        '
        'TxtSquareKilometer
        '
        Me.TxtSquareKilometer.Location = New System.Drawing.Point(445, 376)
        Me.TxtSquareKilometer.Name = "TxtSquareKilometer"
        Me.TxtSquareKilometer.ReadOnly = True
        Me.TxtSquareKilometer.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareKilometer.TabIndex = 110
        Me.TxtSquareKilometer.TabStop = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(441, 280)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(158, 20)
        Me.Label41.TabIndex = 107
        Me.Label41.Text = "Square Inch (Survey)"
        '
        'TxtSquareInchSurvey
        '
        Me.TxtSquareInchSurvey.Location = New System.Drawing.Point(444, 308)
        Me.TxtSquareInchSurvey.Name = "TxtSquareInchSurvey"
        Me.TxtSquareInchSurvey.ReadOnly = True
        Me.TxtSquareInchSurvey.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareInchSurvey.TabIndex = 106
        Me.TxtSquareInchSurvey.TabStop = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(441, 151)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(149, 20)
        Me.Label60.TabIndex = 105
        Me.Label60.Text = "Square Hectometer"
        '
        'TxtSquareHectometer
        '
        Me.TxtSquareHectometer.Location = New System.Drawing.Point(445, 179)
        Me.TxtSquareHectometer.Name = "TxtSquareHectometer"
        Me.TxtSquareHectometer.ReadOnly = True
        Me.TxtSquareHectometer.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareHectometer.TabIndex = 104
        Me.TxtSquareHectometer.TabStop = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(238, 482)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(119, 20)
        Me.Label61.TabIndex = 103
        Me.Label61.Text = "Square Furlong"
        '
        'TxtSquareFurlong
        '
        Me.TxtSquareFurlong.Location = New System.Drawing.Point(242, 510)
        Me.TxtSquareFurlong.Name = "TxtSquareFurlong"
        Me.TxtSquareFurlong.ReadOnly = True
        Me.TxtSquareFurlong.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareFurlong.TabIndex = 102
        Me.TxtSquareFurlong.TabStop = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(441, 217)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(96, 20)
        Me.Label70.TabIndex = 101
        Me.Label70.Text = "Square Inch"
        '
        'TxtSquareInch
        '
        Me.TxtSquareInch.Location = New System.Drawing.Point(445, 245)
        Me.TxtSquareInch.Name = "TxtSquareInch"
        Me.TxtSquareInch.ReadOnly = True
        Me.TxtSquareInch.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareInch.TabIndex = 100
        Me.TxtSquareInch.TabStop = False
        '
        'TxtAcreSurvey
        '
        Me.TxtAcreSurvey.Location = New System.Drawing.Point(19, 247)
        Me.TxtAcreSurvey.Name = "TxtAcreSurvey"
        Me.TxtAcreSurvey.ReadOnly = True
        Me.TxtAcreSurvey.Size = New System.Drawing.Size(150, 20)
        Me.TxtAcreSurvey.TabIndex = 99
        '
        'TxtAcre
        '
        Me.TxtAcre.Location = New System.Drawing.Point(19, 179)
        Me.TxtAcre.Name = "TxtAcre"
        Me.TxtAcre.ReadOnly = True
        Me.TxtAcre.Size = New System.Drawing.Size(150, 20)
        Me.TxtAcre.TabIndex = 98
        '
        'TxtCityBlockEast
        '
        Me.TxtCityBlockEast.Location = New System.Drawing.Point(19, 313)
        Me.TxtCityBlockEast.Name = "TxtCityBlockEast"
        Me.TxtCityBlockEast.ReadOnly = True
        Me.TxtCityBlockEast.Size = New System.Drawing.Size(150, 20)
        Me.TxtCityBlockEast.TabIndex = 97
        '
        'TxtSquareDecimeter
        '
        Me.TxtSquareDecimeter.Location = New System.Drawing.Point(242, 247)
        Me.TxtSquareDecimeter.Name = "TxtSquareDecimeter"
        Me.TxtSquareDecimeter.ReadOnly = True
        Me.TxtSquareDecimeter.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareDecimeter.TabIndex = 96
        '
        'TxtCityBlockSouth
        '
        Me.TxtCityBlockSouth.Location = New System.Drawing.Point(19, 447)
        Me.TxtCityBlockSouth.Name = "TxtCityBlockSouth"
        Me.TxtCityBlockSouth.ReadOnly = True
        Me.TxtCityBlockSouth.Size = New System.Drawing.Size(150, 20)
        Me.TxtCityBlockSouth.TabIndex = 95
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(15, 151)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(42, 20)
        Me.Label71.TabIndex = 94
        Me.Label71.Text = "Acre"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(15, 219)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(104, 20)
        Me.Label72.TabIndex = 93
        Me.Label72.Text = "Acre (Survey)"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(15, 285)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(153, 20)
        Me.Label73.TabIndex = 92
        Me.Label73.Text = "City Block (US-East)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(238, 219)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(138, 20)
        Me.Label74.TabIndex = 91
        Me.Label74.Text = "Square Decimeter"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(15, 419)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(208, 20)
        Me.Label75.TabIndex = 90
        Me.Label75.Text = "City Block (US-South, West)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(15, 482)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(143, 20)
        Me.Label76.TabIndex = 89
        Me.Label76.Text = "Square Centimeter"
        '
        'TxtSquareCentimeter
        '
        Me.TxtSquareCentimeter.Location = New System.Drawing.Point(19, 510)
        Me.TxtSquareCentimeter.Name = "TxtSquareCentimeter"
        Me.TxtSquareCentimeter.ReadOnly = True
        Me.TxtSquareCentimeter.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareCentimeter.TabIndex = 88
        Me.TxtSquareCentimeter.TabStop = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(238, 151)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(102, 20)
        Me.Label77.TabIndex = 87
        Me.Label77.Text = "Square Cubit"
        '
        'TxtSquareCubit
        '
        Me.TxtSquareCubit.Location = New System.Drawing.Point(242, 179)
        Me.TxtSquareCubit.Name = "TxtSquareCubit"
        Me.TxtSquareCubit.ReadOnly = True
        Me.TxtSquareCubit.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareCubit.TabIndex = 86
        Me.TxtSquareCubit.TabStop = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(238, 416)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(160, 20)
        Me.Label78.TabIndex = 85
        Me.Label78.Text = "Square Foot (Survey)"
        '
        'TxtSquareFootSurvey
        '
        Me.TxtSquareFootSurvey.Location = New System.Drawing.Point(242, 444)
        Me.TxtSquareFootSurvey.Name = "TxtSquareFootSurvey"
        Me.TxtSquareFootSurvey.ReadOnly = True
        Me.TxtSquareFootSurvey.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareFootSurvey.TabIndex = 84
        Me.TxtSquareFootSurvey.TabStop = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(238, 348)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(98, 20)
        Me.Label79.TabIndex = 83
        Me.Label79.Text = "Square Foot"
        '
        'TxtSquareFoot
        '
        Me.TxtSquareFoot.Location = New System.Drawing.Point(242, 376)
        Me.TxtSquareFoot.Name = "TxtSquareFoot"
        Me.TxtSquareFoot.ReadOnly = True
        Me.TxtSquareFoot.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareFoot.TabIndex = 82
        Me.TxtSquareFoot.TabStop = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(23, 30)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(156, 20)
        Me.Label80.TabIndex = 81
        Me.Label80.Text = "Unit to Convert From"
        '
        'CmbChoiceArea
        '
        Me.CmbChoiceArea.AutoCompleteCustomSource.AddRange(New String() {"Fluid Ounce", "Mililiter", ""})
        Me.CmbChoiceArea.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbChoiceArea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbChoiceArea.FormattingEnabled = True
        Me.CmbChoiceArea.Items.AddRange(New Object() {"Acre", "Acre (Survey)", "Square Centimeter", "Square City Block (East US)", "Square City Block (Midwest US)", "Square City Block (South, West US)", "Square Cubit", "Square Decimeter", "Square Dekameter", "Square Foot", "Square Foot (Survey)", "Square Furlong", "Square Hectometer", "Square Inch", "Square Inch (Survey)", "Square Kilometer", "Square Megameter", "Square Meter", "Square Mile", "Square Mile (Nautical)", "Square mile (survey, U.S. statute)", "Square Millimeter", "Square Yard", "Square Yard (Survey)"})
        Me.CmbChoiceArea.Location = New System.Drawing.Point(19, 56)
        Me.CmbChoiceArea.Name = "CmbChoiceArea"
        Me.CmbChoiceArea.Size = New System.Drawing.Size(204, 21)
        Me.CmbChoiceArea.Sorted = True
        Me.CmbChoiceArea.TabIndex = 73
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(238, 285)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(144, 20)
        Me.Label81.TabIndex = 80
        Me.Label81.Text = "Square Dekameter"
        '
        'TxtSquareDekamter
        '
        Me.TxtSquareDekamter.Location = New System.Drawing.Point(242, 313)
        Me.TxtSquareDekamter.Name = "TxtSquareDekamter"
        Me.TxtSquareDekamter.ReadOnly = True
        Me.TxtSquareDekamter.Size = New System.Drawing.Size(150, 20)
        Me.TxtSquareDekamter.TabIndex = 79
        Me.TxtSquareDekamter.TabStop = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(367, 11)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(333, 26)
        Me.Label82.TabIndex = 78
        Me.Label82.Text = "Ultimate Measurement Converter"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(15, 353)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(178, 20)
        Me.Label83.TabIndex = 77
        Me.Label83.Text = "City Block (US-Midwest)"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(23, 80)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(124, 20)
        Me.Label84.TabIndex = 76
        Me.Label84.Text = "Number of Units"
        '
        'TxtCityBlockMidwest
        '
        Me.TxtCityBlockMidwest.Location = New System.Drawing.Point(19, 381)
        Me.TxtCityBlockMidwest.Name = "TxtCityBlockMidwest"
        Me.TxtCityBlockMidwest.ReadOnly = True
        Me.TxtCityBlockMidwest.Size = New System.Drawing.Size(150, 20)
        Me.TxtCityBlockMidwest.TabIndex = 75
        Me.TxtCityBlockMidwest.TabStop = False
        '
        'TxtUnitNumberArea
        '
        Me.TxtUnitNumberArea.Location = New System.Drawing.Point(19, 108)
        Me.TxtUnitNumberArea.Name = "TxtUnitNumberArea"
        Me.TxtUnitNumberArea.Size = New System.Drawing.Size(150, 20)
        Me.TxtUnitNumberArea.TabIndex = 74
        Me.TxtUnitNumberArea.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label113)
        Me.TabPage6.Controls.Add(Me.Label112)
        Me.TabPage6.Controls.Add(Me.Label111)
        Me.TabPage6.Controls.Add(Me.Lab3)
        Me.TabPage6.Controls.Add(Me.Label110)
        Me.TabPage6.Controls.Add(Me.Label109)
        Me.TabPage6.Controls.Add(Me.Label108)
        Me.TabPage6.Controls.Add(Me.TxtTotalYears)
        Me.TabPage6.Controls.Add(Me.TxtTotalMonths)
        Me.TabPage6.Controls.Add(Me.TxtTotalWeeks)
        Me.TabPage6.Controls.Add(Me.Label107)
        Me.TabPage6.Controls.Add(Me.TxtTotalDays)
        Me.TabPage6.Controls.Add(Me.LblDays)
        Me.TabPage6.Controls.Add(Me.Button2)
        Me.TabPage6.Controls.Add(Me.DateTimePickerEndDate)
        Me.TabPage6.Controls.Add(Me.DateTimePickerStartDate)
        Me.TabPage6.Controls.Add(Me.Label106)
        Me.TabPage6.Controls.Add(Me.Label105)
        Me.TabPage6.Controls.Add(Me.Label104)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1314, 594)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Date & Time"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(754, 24)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(311, 143)
        Me.Label113.TabIndex = 99
        Me.Label113.Text = resources.GetString("Label113.Text")
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(8, 142)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(230, 39)
        Me.Label112.TabIndex = 98
        Me.Label112.Text = "Click on the numbers in the date / time pickers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and then hold down the up and down arrows t" & _
            "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "quickly increase and decrease numbers."
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(137, 24)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(115, 13)
        Me.Label111.TabIndex = 97
        Me.Label111.Text = "mm/dd/yyyy  hh:mm:ss"
        '
        'Lab3
        '
        Me.Lab3.AutoSize = True
        Me.Lab3.Location = New System.Drawing.Point(380, 195)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(0, 13)
        Me.Lab3.TabIndex = 96
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(388, 129)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(61, 13)
        Me.Label110.TabIndex = 95
        Me.Label110.Text = "Total Years"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(380, 103)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(69, 13)
        Me.Label109.TabIndex = 94
        Me.Label109.Text = "Total Months"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(381, 77)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(68, 13)
        Me.Label108.TabIndex = 93
        Me.Label108.Text = "Total Weeks"
        '
        'TxtTotalYears
        '
        Me.TxtTotalYears.Location = New System.Drawing.Point(455, 126)
        Me.TxtTotalYears.Name = "TxtTotalYears"
        Me.TxtTotalYears.Size = New System.Drawing.Size(100, 20)
        Me.TxtTotalYears.TabIndex = 92
        '
        'TxtTotalMonths
        '
        Me.TxtTotalMonths.Location = New System.Drawing.Point(455, 100)
        Me.TxtTotalMonths.Name = "TxtTotalMonths"
        Me.TxtTotalMonths.Size = New System.Drawing.Size(100, 20)
        Me.TxtTotalMonths.TabIndex = 91
        '
        'TxtTotalWeeks
        '
        Me.TxtTotalWeeks.Location = New System.Drawing.Point(455, 74)
        Me.TxtTotalWeeks.Name = "TxtTotalWeeks"
        Me.TxtTotalWeeks.Size = New System.Drawing.Size(100, 20)
        Me.TxtTotalWeeks.TabIndex = 90
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(391, 51)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(58, 13)
        Me.Label107.TabIndex = 89
        Me.Label107.Text = "Total Days"
        '
        'TxtTotalDays
        '
        Me.TxtTotalDays.Location = New System.Drawing.Point(455, 48)
        Me.TxtTotalDays.Name = "TxtTotalDays"
        Me.TxtTotalDays.Size = New System.Drawing.Size(100, 20)
        Me.TxtTotalDays.TabIndex = 88
        '
        'LblDays
        '
        Me.LblDays.AutoSize = True
        Me.LblDays.Location = New System.Drawing.Point(438, 59)
        Me.LblDays.Name = "LblDays"
        Me.LblDays.Size = New System.Drawing.Size(0, 13)
        Me.LblDays.TabIndex = 87
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(137, 107)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 86
        Me.Button2.Text = "Calculate"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DateTimePickerEndDate
        '
        Me.DateTimePickerEndDate.CustomFormat = "MM/dd/yyyy; hh:mm:ss tt"
        Me.DateTimePickerEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerEndDate.Location = New System.Drawing.Point(137, 81)
        Me.DateTimePickerEndDate.Name = "DateTimePickerEndDate"
        Me.DateTimePickerEndDate.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerEndDate.TabIndex = 85
        '
        'DateTimePickerStartDate
        '
        Me.DateTimePickerStartDate.CustomFormat = "MM/dd/yyyy; hh:mm:ss tt"
        Me.DateTimePickerStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerStartDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DateTimePickerStartDate.Location = New System.Drawing.Point(137, 48)
        Me.DateTimePickerStartDate.Name = "DateTimePickerStartDate"
        Me.DateTimePickerStartDate.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerStartDate.TabIndex = 84
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(8, 81)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(109, 13)
        Me.Label106.TabIndex = 81
        Me.Label106.Text = "Enter the ending date"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(8, 48)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(111, 13)
        Me.Label105.TabIndex = 80
        Me.Label105.Text = "Enter the starting date"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(367, 11)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(333, 26)
        Me.Label104.TabIndex = 79
        Me.Label104.Text = "Ultimate Measurement Converter"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1304, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(503, 11)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(0, 13)
        Me.Label37.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(661, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Buy Now"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1304, 656)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.ConverterTabs)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form2"
        Me.Text = "Ultimate Measurement Converter"
        Me.ConverterTabs.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabVolume.ResumeLayout(False)
        Me.TabVolume.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
