<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.EinstellungBox = New System.Windows.Forms.GroupBox()
        Me.AnzeigeAnzahlLabel = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sprungBox = New System.Windows.Forms.TextBox()
        Me.AktSekundeLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MesstaktLabel = New System.Windows.Forms.Label()
        Me.AnfangKnopf = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PlayFaktorBox = New System.Windows.Forms.TextBox()
        Me.BackKnopf = New System.Windows.Forms.Button()
        Me.PlayKnopf = New System.Windows.Forms.Button()
        Me.PauseKnopf = New System.Windows.Forms.Button()
        Me.ZusatzLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ZusatzBox = New System.Windows.Forms.TextBox()
        Me.Ausgabe = New System.Windows.Forms.Label()
        Me.ObjektYLabel = New System.Windows.Forms.Label()
        Me.ObjektXLabel = New System.Windows.Forms.Label()
        Me.AutoYLabel = New System.Windows.Forms.Label()
        Me.AutoXLabel = New System.Windows.Forms.Label()
        Me.SpeedLabel = New System.Windows.Forms.Label()
        Me.ZeitLabel = New System.Windows.Forms.Label()
        Me.VariablenKnopf = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ObjektYBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ObjektXBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AutoYBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AutoXBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SpeedBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VariablenBox = New System.Windows.Forms.ListBox()
        Me.VariablenlisteLabel = New System.Windows.Forms.Label()
        Me.ZeitBox = New System.Windows.Forms.TextBox()
        Me.DateinameLabel = New System.Windows.Forms.Label()
        Me.LadeKnopf = New System.Windows.Forms.Button()
        Me.LadeDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SpeedPictureBox = New System.Windows.Forms.PictureBox()
        Me.SpeedMinLabel = New System.Windows.Forms.Label()
        Me.SpeedMaxLabel = New System.Windows.Forms.Label()
        Me.SpeedTitellabel = New System.Windows.Forms.Label()
        Me.ZeitMaxLabel = New System.Windows.Forms.Label()
        Me.ZeitMinLabel = New System.Windows.Forms.Label()
        Me.ZeitMittLabel = New System.Windows.Forms.Label()
        Me.KartePictureBox = New System.Windows.Forms.PictureBox()
        Me.KartexMaxLabel = New System.Windows.Forms.Label()
        Me.Kartexminlabel = New System.Windows.Forms.Label()
        Me.KarteyMinLabel = New System.Windows.Forms.Label()
        Me.KarteYMaxLabel = New System.Windows.Forms.Label()
        Me.RouteTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FahrenPictureBox = New System.Windows.Forms.PictureBox()
        Me.FahrGroupBox = New System.Windows.Forms.GroupBox()
        Me.YWertLabel = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.XwertLabel = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SkalierKnopf = New System.Windows.Forms.Button()
        Me.AbstandLabel = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.StoppSprungBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.StartSprungBox = New System.Windows.Forms.TextBox()
        Me.FahrSekundeLabel = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.MalSpielfaktorbox = New System.Windows.Forms.TextBox()
        Me.MalBackKnopf = New System.Windows.Forms.Button()
        Me.MalPlayKnopf = New System.Windows.Forms.Button()
        Me.MalPauseKnopf = New System.Windows.Forms.Button()
        Me.MalTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FahrMaxYLabel = New System.Windows.Forms.TextBox()
        Me.FahrMinYLabel = New System.Windows.Forms.TextBox()
        Me.FahrMinXLabel = New System.Windows.Forms.TextBox()
        Me.FahrMaxXLabel = New System.Windows.Forms.TextBox()
        Me.ZusatzTitelLabel = New System.Windows.Forms.Label()
        Me.ZusatzMinLabel = New System.Windows.Forms.Label()
        Me.ZusatzMaxLabel = New System.Windows.Forms.Label()
        Me.ZusatzPictureBox = New System.Windows.Forms.PictureBox()
        Me.Objekt2YLabel = New System.Windows.Forms.Label()
        Me.Objekt2XLabel = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Objekt2YBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Objekt2XBox = New System.Windows.Forms.TextBox()
        Me.Abstand2Label = New System.Windows.Forms.Label()
        Me.EinstellungBox.SuspendLayout()
        CType(Me.SpeedPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KartePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FahrenPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FahrGroupBox.SuspendLayout()
        CType(Me.ZusatzPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EinstellungBox
        '
        Me.EinstellungBox.Controls.Add(Me.Objekt2YLabel)
        Me.EinstellungBox.Controls.Add(Me.Objekt2XLabel)
        Me.EinstellungBox.Controls.Add(Me.Label20)
        Me.EinstellungBox.Controls.Add(Me.Objekt2YBox)
        Me.EinstellungBox.Controls.Add(Me.Label21)
        Me.EinstellungBox.Controls.Add(Me.Objekt2XBox)
        Me.EinstellungBox.Controls.Add(Me.AnzeigeAnzahlLabel)
        Me.EinstellungBox.Controls.Add(Me.Label10)
        Me.EinstellungBox.Controls.Add(Me.sprungBox)
        Me.EinstellungBox.Controls.Add(Me.AktSekundeLabel)
        Me.EinstellungBox.Controls.Add(Me.Label9)
        Me.EinstellungBox.Controls.Add(Me.MesstaktLabel)
        Me.EinstellungBox.Controls.Add(Me.AnfangKnopf)
        Me.EinstellungBox.Controls.Add(Me.Label7)
        Me.EinstellungBox.Controls.Add(Me.PlayFaktorBox)
        Me.EinstellungBox.Controls.Add(Me.BackKnopf)
        Me.EinstellungBox.Controls.Add(Me.PlayKnopf)
        Me.EinstellungBox.Controls.Add(Me.PauseKnopf)
        Me.EinstellungBox.Controls.Add(Me.ZusatzLabel)
        Me.EinstellungBox.Controls.Add(Me.Label8)
        Me.EinstellungBox.Controls.Add(Me.ZusatzBox)
        Me.EinstellungBox.Controls.Add(Me.Ausgabe)
        Me.EinstellungBox.Controls.Add(Me.ObjektYLabel)
        Me.EinstellungBox.Controls.Add(Me.ObjektXLabel)
        Me.EinstellungBox.Controls.Add(Me.AutoYLabel)
        Me.EinstellungBox.Controls.Add(Me.AutoXLabel)
        Me.EinstellungBox.Controls.Add(Me.SpeedLabel)
        Me.EinstellungBox.Controls.Add(Me.ZeitLabel)
        Me.EinstellungBox.Controls.Add(Me.VariablenKnopf)
        Me.EinstellungBox.Controls.Add(Me.Label6)
        Me.EinstellungBox.Controls.Add(Me.ObjektYBox)
        Me.EinstellungBox.Controls.Add(Me.Label5)
        Me.EinstellungBox.Controls.Add(Me.ObjektXBox)
        Me.EinstellungBox.Controls.Add(Me.Label4)
        Me.EinstellungBox.Controls.Add(Me.AutoYBox)
        Me.EinstellungBox.Controls.Add(Me.Label3)
        Me.EinstellungBox.Controls.Add(Me.AutoXBox)
        Me.EinstellungBox.Controls.Add(Me.Label2)
        Me.EinstellungBox.Controls.Add(Me.SpeedBox)
        Me.EinstellungBox.Controls.Add(Me.Label1)
        Me.EinstellungBox.Controls.Add(Me.VariablenBox)
        Me.EinstellungBox.Controls.Add(Me.VariablenlisteLabel)
        Me.EinstellungBox.Controls.Add(Me.ZeitBox)
        Me.EinstellungBox.Controls.Add(Me.DateinameLabel)
        Me.EinstellungBox.Controls.Add(Me.LadeKnopf)
        Me.EinstellungBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EinstellungBox.Location = New System.Drawing.Point(773, 21)
        Me.EinstellungBox.Name = "EinstellungBox"
        Me.EinstellungBox.Size = New System.Drawing.Size(621, 492)
        Me.EinstellungBox.TabIndex = 0
        Me.EinstellungBox.TabStop = False
        Me.EinstellungBox.Text = "Einstellungen"
        '
        'AnzeigeAnzahlLabel
        '
        Me.AnzeigeAnzahlLabel.AutoSize = True
        Me.AnzeigeAnzahlLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnzeigeAnzahlLabel.Location = New System.Drawing.Point(30, 91)
        Me.AnzeigeAnzahlLabel.Name = "AnzeigeAnzahlLabel"
        Me.AnzeigeAnzahlLabel.Size = New System.Drawing.Size(99, 14)
        Me.AnzeigeAnzahlLabel.TabIndex = 38
        Me.AnzeigeAnzahlLabel.Text = "Anzahl Messwerte"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(303, 455)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(124, 18)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Sprung zu Stelle:"
        '
        'sprungBox
        '
        Me.sprungBox.Location = New System.Drawing.Point(510, 451)
        Me.sprungBox.Name = "sprungBox"
        Me.sprungBox.Size = New System.Drawing.Size(58, 26)
        Me.sprungBox.TabIndex = 36
        Me.sprungBox.Text = "1"
        Me.sprungBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AktSekundeLabel
        '
        Me.AktSekundeLabel.AutoSize = True
        Me.AktSekundeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AktSekundeLabel.Location = New System.Drawing.Point(135, 462)
        Me.AktSekundeLabel.Name = "AktSekundeLabel"
        Me.AktSekundeLabel.Size = New System.Drawing.Size(22, 14)
        Me.AktSekundeLabel.TabIndex = 35
        Me.AktSekundeLabel.Text = "0 s"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(36, 462)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 14)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Aktuelle Sekunde:"
        '
        'MesstaktLabel
        '
        Me.MesstaktLabel.AutoSize = True
        Me.MesstaktLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesstaktLabel.Location = New System.Drawing.Point(30, 72)
        Me.MesstaktLabel.Name = "MesstaktLabel"
        Me.MesstaktLabel.Size = New System.Drawing.Size(50, 14)
        Me.MesstaktLabel.TabIndex = 33
        Me.MesstaktLabel.Text = "Messtakt"
        '
        'AnfangKnopf
        '
        Me.AnfangKnopf.Location = New System.Drawing.Point(205, 416)
        Me.AnfangKnopf.Name = "AnfangKnopf"
        Me.AnfangKnopf.Size = New System.Drawing.Size(59, 33)
        Me.AnfangKnopf.TabIndex = 32
        Me.AnfangKnopf.Text = "Stop"
        Me.AnfangKnopf.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(303, 420)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(201, 18)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Abspielfaktor (>1 schneller):"
        '
        'PlayFaktorBox
        '
        Me.PlayFaktorBox.Location = New System.Drawing.Point(510, 416)
        Me.PlayFaktorBox.Name = "PlayFaktorBox"
        Me.PlayFaktorBox.Size = New System.Drawing.Size(58, 26)
        Me.PlayFaktorBox.TabIndex = 30
        Me.PlayFaktorBox.Text = "1"
        Me.PlayFaktorBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BackKnopf
        '
        Me.BackKnopf.Location = New System.Drawing.Point(148, 416)
        Me.BackKnopf.Name = "BackKnopf"
        Me.BackKnopf.Size = New System.Drawing.Size(51, 33)
        Me.BackKnopf.TabIndex = 29
        Me.BackKnopf.Text = "<"
        Me.BackKnopf.UseVisualStyleBackColor = True
        '
        'PlayKnopf
        '
        Me.PlayKnopf.Location = New System.Drawing.Point(34, 416)
        Me.PlayKnopf.Name = "PlayKnopf"
        Me.PlayKnopf.Size = New System.Drawing.Size(51, 33)
        Me.PlayKnopf.TabIndex = 28
        Me.PlayKnopf.Text = ">"
        Me.PlayKnopf.UseVisualStyleBackColor = True
        '
        'PauseKnopf
        '
        Me.PauseKnopf.Location = New System.Drawing.Point(91, 416)
        Me.PauseKnopf.Name = "PauseKnopf"
        Me.PauseKnopf.Size = New System.Drawing.Size(51, 33)
        Me.PauseKnopf.TabIndex = 27
        Me.PauseKnopf.Text = "||"
        Me.PauseKnopf.UseVisualStyleBackColor = True
        '
        'ZusatzLabel
        '
        Me.ZusatzLabel.AutoSize = True
        Me.ZusatzLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZusatzLabel.Location = New System.Drawing.Point(202, 173)
        Me.ZusatzLabel.Name = "ZusatzLabel"
        Me.ZusatzLabel.Size = New System.Drawing.Size(33, 16)
        Me.ZusatzLabel.TabIndex = 26
        Me.ZusatzLabel.Text = "Leer"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(27, 173)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 18)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Zusatzkanal:"
        '
        'ZusatzBox
        '
        Me.ZusatzBox.Location = New System.Drawing.Point(163, 170)
        Me.ZusatzBox.Name = "ZusatzBox"
        Me.ZusatzBox.Size = New System.Drawing.Size(33, 26)
        Me.ZusatzBox.TabIndex = 24
        Me.ZusatzBox.Text = "4"
        Me.ZusatzBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ausgabe
        '
        Me.Ausgabe.AutoSize = True
        Me.Ausgabe.Location = New System.Drawing.Point(248, 384)
        Me.Ausgabe.Name = "Ausgabe"
        Me.Ausgabe.Size = New System.Drawing.Size(38, 18)
        Me.Ausgabe.TabIndex = 23
        Me.Ausgabe.Text = "Zeit:"
        '
        'ObjektYLabel
        '
        Me.ObjektYLabel.AutoSize = True
        Me.ObjektYLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObjektYLabel.Location = New System.Drawing.Point(201, 298)
        Me.ObjektYLabel.Name = "ObjektYLabel"
        Me.ObjektYLabel.Size = New System.Drawing.Size(33, 16)
        Me.ObjektYLabel.TabIndex = 22
        Me.ObjektYLabel.Text = "Leer"
        '
        'ObjektXLabel
        '
        Me.ObjektXLabel.AutoSize = True
        Me.ObjektXLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObjektXLabel.Location = New System.Drawing.Point(201, 269)
        Me.ObjektXLabel.Name = "ObjektXLabel"
        Me.ObjektXLabel.Size = New System.Drawing.Size(33, 16)
        Me.ObjektXLabel.TabIndex = 21
        Me.ObjektXLabel.Text = "Leer"
        '
        'AutoYLabel
        '
        Me.AutoYLabel.AutoSize = True
        Me.AutoYLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoYLabel.Location = New System.Drawing.Point(201, 234)
        Me.AutoYLabel.Name = "AutoYLabel"
        Me.AutoYLabel.Size = New System.Drawing.Size(33, 16)
        Me.AutoYLabel.TabIndex = 20
        Me.AutoYLabel.Text = "Leer"
        '
        'AutoXLabel
        '
        Me.AutoXLabel.AutoSize = True
        Me.AutoXLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoXLabel.Location = New System.Drawing.Point(201, 206)
        Me.AutoXLabel.Name = "AutoXLabel"
        Me.AutoXLabel.Size = New System.Drawing.Size(33, 16)
        Me.AutoXLabel.TabIndex = 19
        Me.AutoXLabel.Text = "Leer"
        '
        'SpeedLabel
        '
        Me.SpeedLabel.AutoSize = True
        Me.SpeedLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedLabel.Location = New System.Drawing.Point(202, 143)
        Me.SpeedLabel.Name = "SpeedLabel"
        Me.SpeedLabel.Size = New System.Drawing.Size(33, 16)
        Me.SpeedLabel.TabIndex = 18
        Me.SpeedLabel.Text = "Leer"
        '
        'ZeitLabel
        '
        Me.ZeitLabel.AutoSize = True
        Me.ZeitLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeitLabel.Location = New System.Drawing.Point(202, 116)
        Me.ZeitLabel.Name = "ZeitLabel"
        Me.ZeitLabel.Size = New System.Drawing.Size(33, 16)
        Me.ZeitLabel.TabIndex = 17
        Me.ZeitLabel.Text = "Leer"
        '
        'VariablenKnopf
        '
        Me.VariablenKnopf.Location = New System.Drawing.Point(30, 377)
        Me.VariablenKnopf.Name = "VariablenKnopf"
        Me.VariablenKnopf.Size = New System.Drawing.Size(163, 33)
        Me.VariablenKnopf.TabIndex = 16
        Me.VariablenKnopf.Text = "Übernehmen"
        Me.VariablenKnopf.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(26, 298)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 18)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Objekt Y:"
        '
        'ObjektYBox
        '
        Me.ObjektYBox.Location = New System.Drawing.Point(162, 295)
        Me.ObjektYBox.Name = "ObjektYBox"
        Me.ObjektYBox.Size = New System.Drawing.Size(33, 26)
        Me.ObjektYBox.TabIndex = 14
        Me.ObjektYBox.Text = "33"
        Me.ObjektYBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 269)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 18)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Objekt X:"
        '
        'ObjektXBox
        '
        Me.ObjektXBox.Location = New System.Drawing.Point(162, 266)
        Me.ObjektXBox.Name = "ObjektXBox"
        Me.ObjektXBox.Size = New System.Drawing.Size(33, 26)
        Me.ObjektXBox.TabIndex = 12
        Me.ObjektXBox.Text = "32"
        Me.ObjektXBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(26, 234)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 18)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Auto Y:"
        '
        'AutoYBox
        '
        Me.AutoYBox.Location = New System.Drawing.Point(162, 231)
        Me.AutoYBox.Name = "AutoYBox"
        Me.AutoYBox.Size = New System.Drawing.Size(33, 26)
        Me.AutoYBox.TabIndex = 10
        Me.AutoYBox.Text = "24"
        Me.AutoYBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 18)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Auto X:"
        '
        'AutoXBox
        '
        Me.AutoXBox.Location = New System.Drawing.Point(162, 203)
        Me.AutoXBox.Name = "AutoXBox"
        Me.AutoXBox.Size = New System.Drawing.Size(33, 26)
        Me.AutoXBox.TabIndex = 8
        Me.AutoXBox.Text = "23"
        Me.AutoXBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 18)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Geschwindigkeit:"
        '
        'SpeedBox
        '
        Me.SpeedBox.Location = New System.Drawing.Point(163, 140)
        Me.SpeedBox.Name = "SpeedBox"
        Me.SpeedBox.Size = New System.Drawing.Size(33, 26)
        Me.SpeedBox.TabIndex = 6
        Me.SpeedBox.Text = "17"
        Me.SpeedBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 116)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 18)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Zeit:"
        '
        'VariablenBox
        '
        Me.VariablenBox.FormattingEnabled = True
        Me.VariablenBox.ItemHeight = 18
        Me.VariablenBox.Items.AddRange(New Object() {"Leer"})
        Me.VariablenBox.Location = New System.Drawing.Point(377, 55)
        Me.VariablenBox.Name = "VariablenBox"
        Me.VariablenBox.Size = New System.Drawing.Size(213, 256)
        Me.VariablenBox.TabIndex = 4
        '
        'VariablenlisteLabel
        '
        Me.VariablenlisteLabel.AutoSize = True
        Me.VariablenlisteLabel.Location = New System.Drawing.Point(411, 34)
        Me.VariablenlisteLabel.Name = "VariablenlisteLabel"
        Me.VariablenlisteLabel.Size = New System.Drawing.Size(143, 18)
        Me.VariablenlisteLabel.TabIndex = 3
        Me.VariablenlisteLabel.Text = "Liste der Variablen:"
        '
        'ZeitBox
        '
        Me.ZeitBox.Location = New System.Drawing.Point(163, 113)
        Me.ZeitBox.Name = "ZeitBox"
        Me.ZeitBox.Size = New System.Drawing.Size(33, 26)
        Me.ZeitBox.TabIndex = 2
        Me.ZeitBox.Text = "1"
        Me.ZeitBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DateinameLabel
        '
        Me.DateinameLabel.AutoSize = True
        Me.DateinameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateinameLabel.Location = New System.Drawing.Point(30, 55)
        Me.DateinameLabel.Name = "DateinameLabel"
        Me.DateinameLabel.Size = New System.Drawing.Size(124, 14)
        Me.DateinameLabel.TabIndex = 1
        Me.DateinameLabel.Text = "Keine Datei ausgewählt."
        '
        'LadeKnopf
        '
        Me.LadeKnopf.Location = New System.Drawing.Point(30, 19)
        Me.LadeKnopf.Name = "LadeKnopf"
        Me.LadeKnopf.Size = New System.Drawing.Size(163, 33)
        Me.LadeKnopf.TabIndex = 0
        Me.LadeKnopf.Text = "Sim-Datei laden"
        Me.LadeKnopf.UseVisualStyleBackColor = True
        '
        'LadeDialog
        '
        Me.LadeDialog.FileName = "*.csv"
        Me.LadeDialog.Filter = "Sim-Dateien|*.csv"
        Me.LadeDialog.Title = "Simulator-Datei auswählen."
        '
        'SpeedPictureBox
        '
        Me.SpeedPictureBox.Location = New System.Drawing.Point(63, 168)
        Me.SpeedPictureBox.Name = "SpeedPictureBox"
        Me.SpeedPictureBox.Size = New System.Drawing.Size(685, 92)
        Me.SpeedPictureBox.TabIndex = 1
        Me.SpeedPictureBox.TabStop = False
        '
        'SpeedMinLabel
        '
        Me.SpeedMinLabel.AutoSize = True
        Me.SpeedMinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedMinLabel.Location = New System.Drawing.Point(33, 234)
        Me.SpeedMinLabel.Name = "SpeedMinLabel"
        Me.SpeedMinLabel.Size = New System.Drawing.Size(15, 16)
        Me.SpeedMinLabel.TabIndex = 3
        Me.SpeedMinLabel.Text = "0"
        Me.SpeedMinLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SpeedMaxLabel
        '
        Me.SpeedMaxLabel.AutoSize = True
        Me.SpeedMaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedMaxLabel.Location = New System.Drawing.Point(11, 168)
        Me.SpeedMaxLabel.Name = "SpeedMaxLabel"
        Me.SpeedMaxLabel.Size = New System.Drawing.Size(29, 16)
        Me.SpeedMaxLabel.TabIndex = 2
        Me.SpeedMaxLabel.Text = "200"
        Me.SpeedMaxLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SpeedTitellabel
        '
        Me.SpeedTitellabel.AutoSize = True
        Me.SpeedTitellabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedTitellabel.Location = New System.Drawing.Point(308, 140)
        Me.SpeedTitellabel.Name = "SpeedTitellabel"
        Me.SpeedTitellabel.Size = New System.Drawing.Size(146, 16)
        Me.SpeedTitellabel.TabIndex = 4
        Me.SpeedTitellabel.Text = "Geschwindigkeit (km/h)"
        Me.SpeedTitellabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ZeitMaxLabel
        '
        Me.ZeitMaxLabel.AutoSize = True
        Me.ZeitMaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeitMaxLabel.Location = New System.Drawing.Point(719, 274)
        Me.ZeitMaxLabel.Name = "ZeitMaxLabel"
        Me.ZeitMaxLabel.Size = New System.Drawing.Size(29, 16)
        Me.ZeitMaxLabel.TabIndex = 6
        Me.ZeitMaxLabel.Text = "200"
        Me.ZeitMaxLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ZeitMinLabel
        '
        Me.ZeitMinLabel.AutoSize = True
        Me.ZeitMinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeitMinLabel.Location = New System.Drawing.Point(60, 279)
        Me.ZeitMinLabel.Name = "ZeitMinLabel"
        Me.ZeitMinLabel.Size = New System.Drawing.Size(29, 16)
        Me.ZeitMinLabel.TabIndex = 7
        Me.ZeitMinLabel.Text = "200"
        Me.ZeitMinLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ZeitMittLabel
        '
        Me.ZeitMittLabel.AutoSize = True
        Me.ZeitMittLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeitMittLabel.Location = New System.Drawing.Point(395, 279)
        Me.ZeitMittLabel.Name = "ZeitMittLabel"
        Me.ZeitMittLabel.Size = New System.Drawing.Size(29, 16)
        Me.ZeitMittLabel.TabIndex = 8
        Me.ZeitMittLabel.Text = "200"
        Me.ZeitMittLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'KartePictureBox
        '
        Me.KartePictureBox.Location = New System.Drawing.Point(843, 528)
        Me.KartePictureBox.Name = "KartePictureBox"
        Me.KartePictureBox.Size = New System.Drawing.Size(448, 113)
        Me.KartePictureBox.TabIndex = 9
        Me.KartePictureBox.TabStop = False
        '
        'KartexMaxLabel
        '
        Me.KartexMaxLabel.AutoSize = True
        Me.KartexMaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KartexMaxLabel.Location = New System.Drawing.Point(1262, 657)
        Me.KartexMaxLabel.Name = "KartexMaxLabel"
        Me.KartexMaxLabel.Size = New System.Drawing.Size(29, 16)
        Me.KartexMaxLabel.TabIndex = 10
        Me.KartexMaxLabel.Text = "200"
        Me.KartexMaxLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Kartexminlabel
        '
        Me.Kartexminlabel.AutoSize = True
        Me.Kartexminlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kartexminlabel.Location = New System.Drawing.Point(843, 657)
        Me.Kartexminlabel.Name = "Kartexminlabel"
        Me.Kartexminlabel.Size = New System.Drawing.Size(29, 16)
        Me.Kartexminlabel.TabIndex = 11
        Me.Kartexminlabel.Text = "200"
        Me.Kartexminlabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'KarteyMinLabel
        '
        Me.KarteyMinLabel.AutoSize = True
        Me.KarteyMinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KarteyMinLabel.Location = New System.Drawing.Point(785, 625)
        Me.KarteyMinLabel.Name = "KarteyMinLabel"
        Me.KarteyMinLabel.Size = New System.Drawing.Size(29, 16)
        Me.KarteyMinLabel.TabIndex = 12
        Me.KarteyMinLabel.Text = "200"
        Me.KarteyMinLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'KarteYMaxLabel
        '
        Me.KarteYMaxLabel.AutoSize = True
        Me.KarteYMaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KarteYMaxLabel.Location = New System.Drawing.Point(785, 528)
        Me.KarteYMaxLabel.Name = "KarteYMaxLabel"
        Me.KarteYMaxLabel.Size = New System.Drawing.Size(29, 16)
        Me.KarteYMaxLabel.TabIndex = 13
        Me.KarteYMaxLabel.Text = "200"
        Me.KarteYMaxLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RouteTimer
        '
        Me.RouteTimer.Interval = 200
        '
        'FahrenPictureBox
        '
        Me.FahrenPictureBox.Location = New System.Drawing.Point(63, 357)
        Me.FahrenPictureBox.Name = "FahrenPictureBox"
        Me.FahrenPictureBox.Size = New System.Drawing.Size(448, 113)
        Me.FahrenPictureBox.TabIndex = 14
        Me.FahrenPictureBox.TabStop = False
        '
        'FahrGroupBox
        '
        Me.FahrGroupBox.Controls.Add(Me.Abstand2Label)
        Me.FahrGroupBox.Controls.Add(Me.YWertLabel)
        Me.FahrGroupBox.Controls.Add(Me.Label18)
        Me.FahrGroupBox.Controls.Add(Me.XwertLabel)
        Me.FahrGroupBox.Controls.Add(Me.Label17)
        Me.FahrGroupBox.Controls.Add(Me.SkalierKnopf)
        Me.FahrGroupBox.Controls.Add(Me.AbstandLabel)
        Me.FahrGroupBox.Controls.Add(Me.Label16)
        Me.FahrGroupBox.Controls.Add(Me.Label15)
        Me.FahrGroupBox.Controls.Add(Me.StoppSprungBox)
        Me.FahrGroupBox.Controls.Add(Me.Label11)
        Me.FahrGroupBox.Controls.Add(Me.StartSprungBox)
        Me.FahrGroupBox.Controls.Add(Me.FahrSekundeLabel)
        Me.FahrGroupBox.Controls.Add(Me.Label13)
        Me.FahrGroupBox.Controls.Add(Me.Label14)
        Me.FahrGroupBox.Controls.Add(Me.MalSpielfaktorbox)
        Me.FahrGroupBox.Controls.Add(Me.MalBackKnopf)
        Me.FahrGroupBox.Controls.Add(Me.MalPlayKnopf)
        Me.FahrGroupBox.Controls.Add(Me.MalPauseKnopf)
        Me.FahrGroupBox.Location = New System.Drawing.Point(78, 305)
        Me.FahrGroupBox.Name = "FahrGroupBox"
        Me.FahrGroupBox.Size = New System.Drawing.Size(643, 123)
        Me.FahrGroupBox.TabIndex = 48
        Me.FahrGroupBox.TabStop = False
        Me.FahrGroupBox.Text = "Bedienung Fahren"
        '
        'YWertLabel
        '
        Me.YWertLabel.AutoSize = True
        Me.YWertLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YWertLabel.Location = New System.Drawing.Point(285, 104)
        Me.YWertLabel.Name = "YWertLabel"
        Me.YWertLabel.Size = New System.Drawing.Size(25, 14)
        Me.YWertLabel.TabIndex = 66
        Me.YWertLabel.Text = "leer"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(186, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 14)
        Me.Label18.TabIndex = 65
        Me.Label18.Text = "y-Wert:"
        '
        'XwertLabel
        '
        Me.XwertLabel.AutoSize = True
        Me.XwertLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwertLabel.Location = New System.Drawing.Point(119, 104)
        Me.XwertLabel.Name = "XwertLabel"
        Me.XwertLabel.Size = New System.Drawing.Size(25, 14)
        Me.XwertLabel.TabIndex = 64
        Me.XwertLabel.Text = "leer"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(20, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 14)
        Me.Label17.TabIndex = 63
        Me.Label17.Text = "x-Wert:"
        '
        'SkalierKnopf
        '
        Me.SkalierKnopf.Location = New System.Drawing.Point(274, 19)
        Me.SkalierKnopf.Name = "SkalierKnopf"
        Me.SkalierKnopf.Size = New System.Drawing.Size(59, 33)
        Me.SkalierKnopf.TabIndex = 62
        Me.SkalierKnopf.Text = "Skalieren"
        Me.SkalierKnopf.UseVisualStyleBackColor = True
        '
        'AbstandLabel
        '
        Me.AbstandLabel.AutoSize = True
        Me.AbstandLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbstandLabel.Location = New System.Drawing.Point(119, 86)
        Me.AbstandLabel.Name = "AbstandLabel"
        Me.AbstandLabel.Size = New System.Drawing.Size(25, 14)
        Me.AbstandLabel.TabIndex = 61
        Me.AbstandLabel.Text = "leer"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(20, 86)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 14)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "Daten:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(489, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 13)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "Stoppzeile:"
        '
        'StoppSprungBox
        '
        Me.StoppSprungBox.Location = New System.Drawing.Point(548, 61)
        Me.StoppSprungBox.Name = "StoppSprungBox"
        Me.StoppSprungBox.Size = New System.Drawing.Size(58, 20)
        Me.StoppSprungBox.TabIndex = 58
        Me.StoppSprungBox.Text = "1000"
        Me.StoppSprungBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(489, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "Startzeile:"
        '
        'StartSprungBox
        '
        Me.StartSprungBox.Location = New System.Drawing.Point(548, 39)
        Me.StartSprungBox.Name = "StartSprungBox"
        Me.StartSprungBox.Size = New System.Drawing.Size(58, 20)
        Me.StartSprungBox.TabIndex = 56
        Me.StartSprungBox.Text = "1"
        Me.StartSprungBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FahrSekundeLabel
        '
        Me.FahrSekundeLabel.AutoSize = True
        Me.FahrSekundeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FahrSekundeLabel.Location = New System.Drawing.Point(119, 65)
        Me.FahrSekundeLabel.Name = "FahrSekundeLabel"
        Me.FahrSekundeLabel.Size = New System.Drawing.Size(22, 14)
        Me.FahrSekundeLabel.TabIndex = 55
        Me.FahrSekundeLabel.Text = "0 s"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(20, 65)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 14)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "Aktuelle Position:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(405, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(137, 13)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "Abspielfaktor (>1 schneller):"
        '
        'MalSpielfaktorbox
        '
        Me.MalSpielfaktorbox.Location = New System.Drawing.Point(548, 12)
        Me.MalSpielfaktorbox.Name = "MalSpielfaktorbox"
        Me.MalSpielfaktorbox.Size = New System.Drawing.Size(58, 20)
        Me.MalSpielfaktorbox.TabIndex = 51
        Me.MalSpielfaktorbox.Text = "1"
        Me.MalSpielfaktorbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MalBackKnopf
        '
        Me.MalBackKnopf.Location = New System.Drawing.Point(132, 19)
        Me.MalBackKnopf.Name = "MalBackKnopf"
        Me.MalBackKnopf.Size = New System.Drawing.Size(51, 33)
        Me.MalBackKnopf.TabIndex = 50
        Me.MalBackKnopf.Text = "<"
        Me.MalBackKnopf.UseVisualStyleBackColor = True
        '
        'MalPlayKnopf
        '
        Me.MalPlayKnopf.Location = New System.Drawing.Point(18, 19)
        Me.MalPlayKnopf.Name = "MalPlayKnopf"
        Me.MalPlayKnopf.Size = New System.Drawing.Size(51, 33)
        Me.MalPlayKnopf.TabIndex = 49
        Me.MalPlayKnopf.Text = ">"
        Me.MalPlayKnopf.UseVisualStyleBackColor = True
        '
        'MalPauseKnopf
        '
        Me.MalPauseKnopf.Location = New System.Drawing.Point(75, 19)
        Me.MalPauseKnopf.Name = "MalPauseKnopf"
        Me.MalPauseKnopf.Size = New System.Drawing.Size(51, 33)
        Me.MalPauseKnopf.TabIndex = 48
        Me.MalPauseKnopf.Text = "||"
        Me.MalPauseKnopf.UseVisualStyleBackColor = True
        '
        'MalTimer
        '
        Me.MalTimer.Interval = 200
        '
        'FahrMaxYLabel
        '
        Me.FahrMaxYLabel.Location = New System.Drawing.Point(8, 334)
        Me.FahrMaxYLabel.Name = "FahrMaxYLabel"
        Me.FahrMaxYLabel.Size = New System.Drawing.Size(53, 20)
        Me.FahrMaxYLabel.TabIndex = 52
        Me.FahrMaxYLabel.Text = "1"
        Me.FahrMaxYLabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FahrMinYLabel
        '
        Me.FahrMinYLabel.Location = New System.Drawing.Point(4, 431)
        Me.FahrMinYLabel.Name = "FahrMinYLabel"
        Me.FahrMinYLabel.Size = New System.Drawing.Size(53, 20)
        Me.FahrMinYLabel.TabIndex = 53
        Me.FahrMinYLabel.Text = "1"
        Me.FahrMinYLabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FahrMinXLabel
        '
        Me.FahrMinXLabel.Location = New System.Drawing.Point(63, 480)
        Me.FahrMinXLabel.Name = "FahrMinXLabel"
        Me.FahrMinXLabel.Size = New System.Drawing.Size(53, 20)
        Me.FahrMinXLabel.TabIndex = 54
        Me.FahrMinXLabel.Text = "1"
        Me.FahrMinXLabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FahrMaxXLabel
        '
        Me.FahrMaxXLabel.Location = New System.Drawing.Point(458, 480)
        Me.FahrMaxXLabel.Name = "FahrMaxXLabel"
        Me.FahrMaxXLabel.Size = New System.Drawing.Size(53, 20)
        Me.FahrMaxXLabel.TabIndex = 55
        Me.FahrMaxXLabel.Text = "1"
        Me.FahrMaxXLabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZusatzTitelLabel
        '
        Me.ZusatzTitelLabel.AutoSize = True
        Me.ZusatzTitelLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZusatzTitelLabel.Location = New System.Drawing.Point(323, 7)
        Me.ZusatzTitelLabel.Name = "ZusatzTitelLabel"
        Me.ZusatzTitelLabel.Size = New System.Drawing.Size(80, 16)
        Me.ZusatzTitelLabel.TabIndex = 59
        Me.ZusatzTitelLabel.Text = "Zusatzkanal"
        Me.ZusatzTitelLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ZusatzMinLabel
        '
        Me.ZusatzMinLabel.AutoSize = True
        Me.ZusatzMinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZusatzMinLabel.Location = New System.Drawing.Point(48, 101)
        Me.ZusatzMinLabel.Name = "ZusatzMinLabel"
        Me.ZusatzMinLabel.Size = New System.Drawing.Size(15, 16)
        Me.ZusatzMinLabel.TabIndex = 58
        Me.ZusatzMinLabel.Text = "0"
        Me.ZusatzMinLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ZusatzMaxLabel
        '
        Me.ZusatzMaxLabel.AutoSize = True
        Me.ZusatzMaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZusatzMaxLabel.Location = New System.Drawing.Point(26, 35)
        Me.ZusatzMaxLabel.Name = "ZusatzMaxLabel"
        Me.ZusatzMaxLabel.Size = New System.Drawing.Size(29, 16)
        Me.ZusatzMaxLabel.TabIndex = 57
        Me.ZusatzMaxLabel.Text = "200"
        Me.ZusatzMaxLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ZusatzPictureBox
        '
        Me.ZusatzPictureBox.Location = New System.Drawing.Point(78, 35)
        Me.ZusatzPictureBox.Name = "ZusatzPictureBox"
        Me.ZusatzPictureBox.Size = New System.Drawing.Size(685, 92)
        Me.ZusatzPictureBox.TabIndex = 56
        Me.ZusatzPictureBox.TabStop = False
        '
        'Objekt2YLabel
        '
        Me.Objekt2YLabel.AutoSize = True
        Me.Objekt2YLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Objekt2YLabel.Location = New System.Drawing.Point(201, 354)
        Me.Objekt2YLabel.Name = "Objekt2YLabel"
        Me.Objekt2YLabel.Size = New System.Drawing.Size(33, 16)
        Me.Objekt2YLabel.TabIndex = 44
        Me.Objekt2YLabel.Text = "Leer"
        '
        'Objekt2XLabel
        '
        Me.Objekt2XLabel.AutoSize = True
        Me.Objekt2XLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Objekt2XLabel.Location = New System.Drawing.Point(201, 325)
        Me.Objekt2XLabel.Name = "Objekt2XLabel"
        Me.Objekt2XLabel.Size = New System.Drawing.Size(33, 16)
        Me.Objekt2XLabel.TabIndex = 43
        Me.Objekt2XLabel.Text = "Leer"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(26, 354)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 18)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "Objekt2 Y:"
        '
        'Objekt2YBox
        '
        Me.Objekt2YBox.Location = New System.Drawing.Point(162, 351)
        Me.Objekt2YBox.Name = "Objekt2YBox"
        Me.Objekt2YBox.Size = New System.Drawing.Size(33, 26)
        Me.Objekt2YBox.TabIndex = 41
        Me.Objekt2YBox.Text = "33"
        Me.Objekt2YBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(26, 325)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(81, 18)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Objekt2 X:"
        '
        'Objekt2XBox
        '
        Me.Objekt2XBox.Location = New System.Drawing.Point(162, 322)
        Me.Objekt2XBox.Name = "Objekt2XBox"
        Me.Objekt2XBox.Size = New System.Drawing.Size(33, 26)
        Me.Objekt2XBox.TabIndex = 39
        Me.Objekt2XBox.Text = "32"
        Me.Objekt2XBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Abstand2Label
        '
        Me.Abstand2Label.AutoSize = True
        Me.Abstand2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abstand2Label.Location = New System.Drawing.Point(360, 86)
        Me.Abstand2Label.Name = "Abstand2Label"
        Me.Abstand2Label.Size = New System.Drawing.Size(25, 14)
        Me.Abstand2Label.TabIndex = 67
        Me.Abstand2Label.Text = "leer"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1794, 908)
        Me.Controls.Add(Me.ZusatzTitelLabel)
        Me.Controls.Add(Me.ZusatzMinLabel)
        Me.Controls.Add(Me.ZusatzMaxLabel)
        Me.Controls.Add(Me.ZusatzPictureBox)
        Me.Controls.Add(Me.FahrMaxXLabel)
        Me.Controls.Add(Me.FahrMinXLabel)
        Me.Controls.Add(Me.FahrMinYLabel)
        Me.Controls.Add(Me.FahrMaxYLabel)
        Me.Controls.Add(Me.FahrGroupBox)
        Me.Controls.Add(Me.FahrenPictureBox)
        Me.Controls.Add(Me.KarteYMaxLabel)
        Me.Controls.Add(Me.KarteyMinLabel)
        Me.Controls.Add(Me.Kartexminlabel)
        Me.Controls.Add(Me.KartexMaxLabel)
        Me.Controls.Add(Me.KartePictureBox)
        Me.Controls.Add(Me.ZeitMittLabel)
        Me.Controls.Add(Me.ZeitMinLabel)
        Me.Controls.Add(Me.ZeitMaxLabel)
        Me.Controls.Add(Me.SpeedTitellabel)
        Me.Controls.Add(Me.SpeedMinLabel)
        Me.Controls.Add(Me.SpeedMaxLabel)
        Me.Controls.Add(Me.SpeedPictureBox)
        Me.Controls.Add(Me.EinstellungBox)
        Me.Name = "Form1"
        Me.Text = "FahrMal. V02. Ein Programm von Hans Beispiel, Juli 2020."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.EinstellungBox.ResumeLayout(False)
        Me.EinstellungBox.PerformLayout()
        CType(Me.SpeedPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KartePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FahrenPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FahrGroupBox.ResumeLayout(False)
        Me.FahrGroupBox.PerformLayout()
        CType(Me.ZusatzPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents EinstellungBox As GroupBox
    Friend WithEvents ZeitBox As TextBox
    Friend WithEvents DateinameLabel As Label
    Friend WithEvents LadeKnopf As Button
    Friend WithEvents LadeDialog As OpenFileDialog
    Friend WithEvents VariablenBox As ListBox
    Friend WithEvents VariablenlisteLabel As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents ObjektYBox As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ObjektXBox As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents AutoYBox As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents AutoXBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents SpeedBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ObjektYLabel As Label
    Friend WithEvents ObjektXLabel As Label
    Friend WithEvents AutoYLabel As Label
    Friend WithEvents AutoXLabel As Label
    Friend WithEvents SpeedLabel As Label
    Friend WithEvents ZeitLabel As Label
    Friend WithEvents VariablenKnopf As Button
    Friend WithEvents SpeedPictureBox As PictureBox
    Friend WithEvents SpeedMinLabel As Label
    Friend WithEvents SpeedMaxLabel As Label
    Friend WithEvents SpeedTitellabel As Label
    Friend WithEvents Ausgabe As Label
    Friend WithEvents ZusatzLabel As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents ZusatzBox As TextBox
    Friend WithEvents ZeitMaxLabel As Label
    Friend WithEvents ZeitMinLabel As Label
    Friend WithEvents ZeitMittLabel As Label
    Friend WithEvents KartePictureBox As PictureBox
    Friend WithEvents KartexMaxLabel As Label
    Friend WithEvents Kartexminlabel As Label
    Friend WithEvents KarteyMinLabel As Label
    Friend WithEvents KarteYMaxLabel As Label
    Friend WithEvents AnfangKnopf As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents PlayFaktorBox As TextBox
    Friend WithEvents BackKnopf As Button
    Friend WithEvents PlayKnopf As Button
    Friend WithEvents PauseKnopf As Button
    Friend WithEvents RouteTimer As Timer
    Friend WithEvents MesstaktLabel As Label
    Friend WithEvents AktSekundeLabel As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents sprungBox As TextBox
    Friend WithEvents FahrenPictureBox As PictureBox
    Friend WithEvents FahrGroupBox As GroupBox
    Friend WithEvents Label11 As Label
    Friend WithEvents StartSprungBox As TextBox
    Friend WithEvents FahrSekundeLabel As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents MalSpielfaktorbox As TextBox
    Friend WithEvents MalBackKnopf As Button
    Friend WithEvents MalPlayKnopf As Button
    Friend WithEvents MalPauseKnopf As Button
    Friend WithEvents MalTimer As Timer
    Friend WithEvents Label15 As Label
    Friend WithEvents StoppSprungBox As TextBox
    Friend WithEvents AbstandLabel As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents SkalierKnopf As Button
    Friend WithEvents FahrMaxYLabel As TextBox
    Friend WithEvents FahrMinYLabel As TextBox
    Friend WithEvents FahrMinXLabel As TextBox
    Friend WithEvents FahrMaxXLabel As TextBox
    Friend WithEvents ZusatzTitelLabel As Label
    Friend WithEvents ZusatzMinLabel As Label
    Friend WithEvents ZusatzMaxLabel As Label
    Friend WithEvents ZusatzPictureBox As PictureBox
    Friend WithEvents AnzeigeAnzahlLabel As Label
    Friend WithEvents YWertLabel As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents XwertLabel As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Objekt2YLabel As Label
    Friend WithEvents Objekt2XLabel As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Objekt2YBox As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Objekt2XBox As TextBox
    Friend WithEvents Abstand2Label As Label
End Class
