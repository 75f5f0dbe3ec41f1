<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hangman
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hangman))
        Me.ButtonA = New System.Windows.Forms.Button
        Me.ButtonB = New System.Windows.Forms.Button
        Me.ButtonC = New System.Windows.Forms.Button
        Me.ButtonD = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button_GO = New System.Windows.Forms.Button
        Me.ButtonE = New System.Windows.Forms.Button
        Me.ButtonF = New System.Windows.Forms.Button
        Me.ButtonK = New System.Windows.Forms.Button
        Me.ButtonL = New System.Windows.Forms.Button
        Me.ButtonI = New System.Windows.Forms.Button
        Me.ButtonJ = New System.Windows.Forms.Button
        Me.ButtonH = New System.Windows.Forms.Button
        Me.ButtonG = New System.Windows.Forms.Button
        Me.ButtonM = New System.Windows.Forms.Button
        Me.ButtonN = New System.Windows.Forms.Button
        Me.ButtonÄ = New System.Windows.Forms.Button
        Me.ButtonÖ = New System.Windows.Forms.Button
        Me.ButtonY = New System.Windows.Forms.Button
        Me.ButtonZ = New System.Windows.Forms.Button
        Me.ButtonW = New System.Windows.Forms.Button
        Me.ButtonX = New System.Windows.Forms.Button
        Me.ButtonV = New System.Windows.Forms.Button
        Me.ButtonU = New System.Windows.Forms.Button
        Me.ButtonS = New System.Windows.Forms.Button
        Me.ButtonT = New System.Windows.Forms.Button
        Me.ButtonQ = New System.Windows.Forms.Button
        Me.ButtonR = New System.Windows.Forms.Button
        Me.ButtonP = New System.Windows.Forms.Button
        Me.ButtonO = New System.Windows.Forms.Button
        Me.ButtonÜ = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBoxAuswahl = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonA
        '
        Me.ButtonA.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA.Location = New System.Drawing.Point(12, 33)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(22, 30)
        Me.ButtonA.TabIndex = 2
        Me.ButtonA.Text = "A"
        Me.ButtonA.UseVisualStyleBackColor = True
        '
        'ButtonB
        '
        Me.ButtonB.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonB.Location = New System.Drawing.Point(37, 33)
        Me.ButtonB.Name = "ButtonB"
        Me.ButtonB.Size = New System.Drawing.Size(22, 30)
        Me.ButtonB.TabIndex = 3
        Me.ButtonB.Text = "B"
        Me.ButtonB.UseVisualStyleBackColor = True
        '
        'ButtonC
        '
        Me.ButtonC.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonC.Location = New System.Drawing.Point(62, 33)
        Me.ButtonC.Name = "ButtonC"
        Me.ButtonC.Size = New System.Drawing.Size(22, 30)
        Me.ButtonC.TabIndex = 4
        Me.ButtonC.Text = "C"
        Me.ButtonC.UseVisualStyleBackColor = True
        '
        'ButtonD
        '
        Me.ButtonD.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonD.Location = New System.Drawing.Point(87, 33)
        Me.ButtonD.Name = "ButtonD"
        Me.ButtonD.Size = New System.Drawing.Size(22, 30)
        Me.ButtonD.TabIndex = 5
        Me.ButtonD.Text = "D"
        Me.ButtonD.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Location = New System.Drawing.Point(24, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 27)
        Me.Label3.TabIndex = 6
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"SONNENSCHEIN,NATUR", "WELTALL,STADT-LAND-FLUSS", "SONNENSCHIRM,HAUSHALT+FAMILIEN", "TISCHBEIN,HAUSHALT+FAMILIEN", "HANDYNUMMER,TECHNIK", "AUTOSCHLÜSSEL,TECHNIK", "WANDKALENDER,GEGENSTAND", "PLASTIKFLASCHE,GEGENSTAND", "TISCHDECKE,GEGENSTAND", "WASSERKOCHER,TECHNIK", "KREUZFAHRTSCHIFF,GEGENSTAND", "SCHLEUSE,GEGENSTAND", "TASTATUR,TECHNIK", "BILDSCHIRM,TECHNIK", "COMPUTERSPIEL,TECHNIK", "KARTENSPIEL,HAUSHALT+FAMILIEN", "KALENDER,HAUSHALT+FAMILIEN", "DIGITALKAMERA,TECHNIK", "RUCKSACK,HAUSHALT+FAMILIEN", "SEETEUFEL,NATUR", "AUTOSITZ,TECHNIK", "HALOGENLAMPE,TECHNIK", "ROSENGARTEN,NATUR", "VULKAN,STADT-LAND-FLUSS", "DACHSTUHL,HAUSHALT+FAMILIEN", "MISCHWALD,STADT-LAND-FLUSS", "BLUMENSTRAUSS,HAUSHALT+FAMILIEN", "BILDERRAHMEN,HAUSHALT+FAMILIEN", "DIGITALUHR,HAUSHALT+FAMILIEN", "KISSEN,HAUSHALT+FAMILIEN", "BETT,HAUSHALT+FAMILIEN", "MOTORRAD,HAUSHALT+FAMILIEN", "LAPTOP,TECHNIK", "NETBOOK,TECHNIK", "FAHRRAD,TECHNIK", "MÜNZE,HAUSHALT+FAMILIEN", "PORTRAIT,HAUSHALT+FAMILIEN", "PARTY,EREIGNIS", "KANZLER,ARBEIT+BERUF", "ELBE,STADT-LAND-FLUSS", "ODER,STADT-LAND-FLUSS", "BERLIN,STADT-LAND-FLUSS", "HAMBURG,STADT-LAND-FLUSS", "PARIS,STADT-LAND-FLUSS", "LONDON,STADT-LAND-FLUSS", "MALLORCA,STADT-LAND-FLUSS", "RÜGEN,STADT-LAND-FLUSS", "USEDOM,STADT-LAND-FLUSS", "WARSCHAU,STADT-LAND-FLUSS", "OSLO,STADT-LAND-FLUSS", "POTSDAM,STADT-LAND-FLUSS", "KOPENHAGEN,STADT-LAND-FLUSS", "SPORT,STADT-LAND-FLUSS", "KUNGFU,STADT-LAND-FLUSS", "KAPSTADT,STADT-LAND-FLUSS", "PEKING,STADT-LAND-FLUSS", "TOKIO,STADT-LAND-FLUSS", "SYDNEY,STADT-LAND-FLUSS", "HAUSMEISTER,ARBEIT+BERUF", "LEHRER,ARBEIT+BERUF", "SCHÜLER,ARBEIT+BERUF", "STUDENT,ARBEIT+BERUF", "DOZENT,ARBEIT+BERUF", "MINISTER,ARBEIT+BERUF", "KROKODIL,LEBEWESEN", "VULKAN,STADT-LAND-FLUSS", "HOTEL,STADT-LAND-FLUSS", "BEINBRUCH,EREIGNIS", "HOTELIER,ARBEIT+BERUF", "POLIZIST,ARBEIT+BERUF", "ARZT,ARBEIT+BERUF", "POLIZEI,ARBEIT+BERUF", "MENSA,ARBEIT+BERUF", "WEIHNACHTEN,EREIGNIS", "OSTERN,EREIGNIS", "GEBURT,EREIGNIS", "GEBURTSTAG,EREIGNIS", "BEERDIGUNG,EREIGNIS", "KONFIRMATION,EREIGNIS", "SCHEIDUNG,EREIGNIS", "HAUS,HAUSHALT+FAMILIEN", "AUTO,TECHNIK", "GARTEN,STADT-LAND-FLUSS", "SCHULE,HAUSHALT+FAMILIEN", "FENSTER,HAUSHALT+FAMILIEN", "SUPERMARKT,HAUSHALT+FAMILIEN", "KINDERGARTEN,HAUSHALT+FAMILIEN", "MUSIK,FREIZEIT", "STUHL,HAUSHALT+FAMILIEN", "KÜHLSCHRANK,HAUSHALT+FAMILIEN", "WAND,HAUSHALT+FAMILIEN", "KIND,LEBEWESEN", "ORDNER,HAUSHALT+FAMILIEN", "REGAL,HAUSHALT+FAMILIEN", "BLUMENTOPF,HAUSHALT+FAMILIEN", "KISTE,HAUSHALT+FAMILIEN", "MENSCH,LEBEWESEN", "POSTKARTE,HAUSHALT+FAMILIEN", "ZEICHENBLOCK,HAUSHALT+FAMILIEN", "RATTE,LEBEWESEN", "HUND,LEBEWESEN", "KATZE,LEBEWESEN", "MAUS,LEBEWESEN", "GIRAFFE,LEBEWESEN", "GLÜCK,EIGENSCHAFT", "NILPFERD,LEBEWESEN", "LÖWE,LEBEWESEN", "BRILLE,HAUSHALT+FAMILIEN", "TUCH,HAUSHALT+FAMILIEN", "HEFT,HAUSHALT+FAMILIEN", "HANDY,HAUSHALT+FAMILIEN", "VASE,HAUSHALT+FAMILIEN", "BLUME,HAUSHALT+FAMILIEN", "TÜR,HAUSHALT+FAMILIEN", "BILD,HAUSHALT+FAMILIEN"})
        Me.ComboBox1.Location = New System.Drawing.Point(476, 239)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox1.TabIndex = 7
        Me.ComboBox1.Visible = False
        '
        'Button_GO
        '
        Me.Button_GO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_GO.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_GO.ForeColor = System.Drawing.Color.Red
        Me.Button_GO.Location = New System.Drawing.Point(415, 217)
        Me.Button_GO.Name = "Button_GO"
        Me.Button_GO.Size = New System.Drawing.Size(118, 38)
        Me.Button_GO.TabIndex = 1
        Me.Button_GO.Text = "GO!"
        Me.Button_GO.UseVisualStyleBackColor = True
        '
        'ButtonE
        '
        Me.ButtonE.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE.Location = New System.Drawing.Point(112, 33)
        Me.ButtonE.Name = "ButtonE"
        Me.ButtonE.Size = New System.Drawing.Size(22, 30)
        Me.ButtonE.TabIndex = 6
        Me.ButtonE.Text = "E"
        Me.ButtonE.UseVisualStyleBackColor = True
        '
        'ButtonF
        '
        Me.ButtonF.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonF.Location = New System.Drawing.Point(136, 33)
        Me.ButtonF.Name = "ButtonF"
        Me.ButtonF.Size = New System.Drawing.Size(22, 30)
        Me.ButtonF.TabIndex = 7
        Me.ButtonF.Text = "F"
        Me.ButtonF.UseVisualStyleBackColor = True
        '
        'ButtonK
        '
        Me.ButtonK.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonK.Location = New System.Drawing.Point(261, 33)
        Me.ButtonK.Name = "ButtonK"
        Me.ButtonK.Size = New System.Drawing.Size(22, 30)
        Me.ButtonK.TabIndex = 12
        Me.ButtonK.Text = "K"
        Me.ButtonK.UseVisualStyleBackColor = True
        '
        'ButtonL
        '
        Me.ButtonL.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonL.Location = New System.Drawing.Point(286, 33)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(22, 30)
        Me.ButtonL.TabIndex = 13
        Me.ButtonL.Text = "L"
        Me.ButtonL.UseVisualStyleBackColor = True
        '
        'ButtonI
        '
        Me.ButtonI.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonI.Location = New System.Drawing.Point(211, 33)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.Size = New System.Drawing.Size(22, 30)
        Me.ButtonI.TabIndex = 10
        Me.ButtonI.Text = "I"
        Me.ButtonI.UseVisualStyleBackColor = True
        '
        'ButtonJ
        '
        Me.ButtonJ.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonJ.Location = New System.Drawing.Point(236, 33)
        Me.ButtonJ.Name = "ButtonJ"
        Me.ButtonJ.Size = New System.Drawing.Size(22, 30)
        Me.ButtonJ.TabIndex = 11
        Me.ButtonJ.Text = "J"
        Me.ButtonJ.UseVisualStyleBackColor = True
        '
        'ButtonH
        '
        Me.ButtonH.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonH.Location = New System.Drawing.Point(186, 33)
        Me.ButtonH.Name = "ButtonH"
        Me.ButtonH.Size = New System.Drawing.Size(22, 30)
        Me.ButtonH.TabIndex = 9
        Me.ButtonH.Text = "H"
        Me.ButtonH.UseVisualStyleBackColor = True
        '
        'ButtonG
        '
        Me.ButtonG.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonG.Location = New System.Drawing.Point(161, 33)
        Me.ButtonG.Name = "ButtonG"
        Me.ButtonG.Size = New System.Drawing.Size(22, 30)
        Me.ButtonG.TabIndex = 8
        Me.ButtonG.Text = "G"
        Me.ButtonG.UseVisualStyleBackColor = True
        '
        'ButtonM
        '
        Me.ButtonM.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonM.Location = New System.Drawing.Point(311, 33)
        Me.ButtonM.Name = "ButtonM"
        Me.ButtonM.Size = New System.Drawing.Size(22, 30)
        Me.ButtonM.TabIndex = 14
        Me.ButtonM.Text = "M"
        Me.ButtonM.UseVisualStyleBackColor = True
        '
        'ButtonN
        '
        Me.ButtonN.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonN.Location = New System.Drawing.Point(336, 33)
        Me.ButtonN.Name = "ButtonN"
        Me.ButtonN.Size = New System.Drawing.Size(22, 30)
        Me.ButtonN.TabIndex = 15
        Me.ButtonN.Text = "N"
        Me.ButtonN.UseVisualStyleBackColor = True
        '
        'ButtonÄ
        '
        Me.ButtonÄ.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonÄ.Location = New System.Drawing.Point(286, 69)
        Me.ButtonÄ.Name = "ButtonÄ"
        Me.ButtonÄ.Size = New System.Drawing.Size(22, 30)
        Me.ButtonÄ.TabIndex = 28
        Me.ButtonÄ.Text = "Ä"
        Me.ButtonÄ.UseVisualStyleBackColor = True
        '
        'ButtonÖ
        '
        Me.ButtonÖ.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonÖ.Location = New System.Drawing.Point(311, 69)
        Me.ButtonÖ.Name = "ButtonÖ"
        Me.ButtonÖ.Size = New System.Drawing.Size(22, 30)
        Me.ButtonÖ.TabIndex = 29
        Me.ButtonÖ.Text = "Ö"
        Me.ButtonÖ.UseVisualStyleBackColor = True
        '
        'ButtonY
        '
        Me.ButtonY.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonY.Location = New System.Drawing.Point(236, 69)
        Me.ButtonY.Name = "ButtonY"
        Me.ButtonY.Size = New System.Drawing.Size(22, 30)
        Me.ButtonY.TabIndex = 26
        Me.ButtonY.Text = "Y"
        Me.ButtonY.UseVisualStyleBackColor = True
        '
        'ButtonZ
        '
        Me.ButtonZ.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonZ.Location = New System.Drawing.Point(261, 69)
        Me.ButtonZ.Name = "ButtonZ"
        Me.ButtonZ.Size = New System.Drawing.Size(22, 30)
        Me.ButtonZ.TabIndex = 27
        Me.ButtonZ.Text = "Z"
        Me.ButtonZ.UseVisualStyleBackColor = True
        '
        'ButtonW
        '
        Me.ButtonW.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonW.Location = New System.Drawing.Point(186, 69)
        Me.ButtonW.Name = "ButtonW"
        Me.ButtonW.Size = New System.Drawing.Size(22, 30)
        Me.ButtonW.TabIndex = 24
        Me.ButtonW.Text = "W"
        Me.ButtonW.UseVisualStyleBackColor = True
        '
        'ButtonX
        '
        Me.ButtonX.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX.Location = New System.Drawing.Point(211, 69)
        Me.ButtonX.Name = "ButtonX"
        Me.ButtonX.Size = New System.Drawing.Size(22, 30)
        Me.ButtonX.TabIndex = 25
        Me.ButtonX.Text = "X"
        Me.ButtonX.UseVisualStyleBackColor = True
        '
        'ButtonV
        '
        Me.ButtonV.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonV.Location = New System.Drawing.Point(161, 69)
        Me.ButtonV.Name = "ButtonV"
        Me.ButtonV.Size = New System.Drawing.Size(22, 30)
        Me.ButtonV.TabIndex = 23
        Me.ButtonV.Text = "V"
        Me.ButtonV.UseVisualStyleBackColor = True
        '
        'ButtonU
        '
        Me.ButtonU.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonU.Location = New System.Drawing.Point(136, 69)
        Me.ButtonU.Name = "ButtonU"
        Me.ButtonU.Size = New System.Drawing.Size(22, 30)
        Me.ButtonU.TabIndex = 22
        Me.ButtonU.Text = "U"
        Me.ButtonU.UseVisualStyleBackColor = True
        '
        'ButtonS
        '
        Me.ButtonS.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS.Location = New System.Drawing.Point(87, 69)
        Me.ButtonS.Name = "ButtonS"
        Me.ButtonS.Size = New System.Drawing.Size(22, 30)
        Me.ButtonS.TabIndex = 20
        Me.ButtonS.Text = "S"
        Me.ButtonS.UseVisualStyleBackColor = True
        '
        'ButtonT
        '
        Me.ButtonT.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonT.Location = New System.Drawing.Point(112, 69)
        Me.ButtonT.Name = "ButtonT"
        Me.ButtonT.Size = New System.Drawing.Size(22, 30)
        Me.ButtonT.TabIndex = 21
        Me.ButtonT.Text = "T"
        Me.ButtonT.UseVisualStyleBackColor = True
        '
        'ButtonQ
        '
        Me.ButtonQ.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQ.Location = New System.Drawing.Point(37, 69)
        Me.ButtonQ.Name = "ButtonQ"
        Me.ButtonQ.Size = New System.Drawing.Size(22, 30)
        Me.ButtonQ.TabIndex = 18
        Me.ButtonQ.Text = "Q"
        Me.ButtonQ.UseVisualStyleBackColor = True
        '
        'ButtonR
        '
        Me.ButtonR.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonR.Location = New System.Drawing.Point(62, 69)
        Me.ButtonR.Name = "ButtonR"
        Me.ButtonR.Size = New System.Drawing.Size(22, 30)
        Me.ButtonR.TabIndex = 19
        Me.ButtonR.Text = "R"
        Me.ButtonR.UseVisualStyleBackColor = True
        '
        'ButtonP
        '
        Me.ButtonP.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonP.Location = New System.Drawing.Point(12, 69)
        Me.ButtonP.Name = "ButtonP"
        Me.ButtonP.Size = New System.Drawing.Size(22, 30)
        Me.ButtonP.TabIndex = 17
        Me.ButtonP.Text = "P"
        Me.ButtonP.UseVisualStyleBackColor = True
        '
        'ButtonO
        '
        Me.ButtonO.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonO.Location = New System.Drawing.Point(361, 33)
        Me.ButtonO.Name = "ButtonO"
        Me.ButtonO.Size = New System.Drawing.Size(22, 30)
        Me.ButtonO.TabIndex = 16
        Me.ButtonO.Text = "O"
        Me.ButtonO.UseVisualStyleBackColor = True
        '
        'ButtonÜ
        '
        Me.ButtonÜ.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonÜ.Location = New System.Drawing.Point(336, 69)
        Me.ButtonÜ.Name = "ButtonÜ"
        Me.ButtonÜ.Size = New System.Drawing.Size(22, 30)
        Me.ButtonÜ.TabIndex = 30
        Me.ButtonÜ.Text = "Ü"
        Me.ButtonÜ.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(98, 102)
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(412, 247)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Kategorie 1"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(412, 260)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Kategorie 2"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(411, 273)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Kategorie 3"
        Me.Label6.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"WISSENSCHAFTLER,ARBEIT+BERUF", "SYNONYM,FACHBEGRIFF+FREMDWORT", "HERALDIK,FACHBEGRIFF+FREMDWORT", "NUMISMATIK,FACHBEGRIFF+FREMDWORT", "NETZWERK,ARBEIT+BERUF", "SIMULTAN,EIGENSCHAFT", "WEBMASTER,ARBEIT+BERUF", "YOGA,FREIZEIT", "SZENE,FREIZEIT", "FAXGERÄT,ARBEIT+BERUF", "ELLIPSE,TECHNIK", "IMMATRIKULTIOAN,ARBEIT+BERUF", "AKKORDEON,FREIZEIT", "PHILOSOPHIE,FACHBEGRIFF+FREMDWORT", "SYMPATHIE,EIGENSCHAFT", "KOMMUNIKATION,FACHBEGRIFF+FREMDWORT", "SYNTHESIZER,TECHNIK", "HALLUZINATION,EREIGNIS", "MISSISSIPPI,STADT-LAND-FLUSS", "AMAZONAS,STADT-LAND-FLUSS", "SPONTANEITÄT,EIGENSCHAFT", "SKURRILITÄT,FACHBEGRIFF+FREMDWORT", "PARALLELE,FACHBEGRIFF+FREMDWORT", "KARUSSELL,STADT-LAND-FLUSS", "ALGORITHMUS,FACHBEGRIFF+FREMDWORT", "BILLARD,FREIZEIT", "DILETTANT,EIGENSCHAFT", "RHYTHMUS,EIGENSCHAFT", "ZEICHENSETZUNG,FACHBEGRIFF+FREMDWORT", "VIDEOTHEK,STADT-LAND-FLUSS", "SAUNA,STADT-LAND-FLUSS", "NOMINATIV,FACHBEGRIFF+FREMDWORT", "GENITIV,FACHBEGRIFF+FREMDWORT", "AKKUSATIV,FACHBEGRIFF+FREMDWORT", "ZUGSPITZE,STADT-LAND-FLUSS", "DRESDEN,STADT-LAND-FLUSS", "LEIPZIG,STADT-LAND-FLUSS", "MANNHEIM,STADT-LAND-FLUSS", "HEIDELBERG,STADT-LAND-FLUSS", "HANNOVER,STADT-LAND-FLUSS", "DUISBURG,STADT-LAND-FLUSS", "ESSEN,STADT-LAND-FLUSS", "KÖLN,STADT-LAND-FLUSS", "MÜNCHEN,STADT-LAND-FLUSS", "AUE,STADT-LAND-FLUSS", "COTTBUS,STADT-LAND-FLUSS", "ROSTOCK,STADT-LAND-FLUSS", "NEUBRANDENBURG,STADT-LAND-FLUSS", "SCHWERIN,STADT-LAND-FLUSS", "KIEL,STADT-LAND-FLUSS", "FLENSBURG,STADT-LAND-FLUSS", "STENDAL,STADT-LAND-FLUSS", "BREMEN,STADT-LAND-FLUSS", "FRANKFURT,STADT-LAND-FLUSS", "GÖRLITZ,STADT-LAND-FLUSS", "SUHL,STADT-LAND-FLUSS", "MÜNSTER,STADT-LAND-FLUSS", "KLEVE,STADT-LAND-FLUSS", "SAARBRÜCKEN,STADT-LAND-FLUSS", "ZWEIBRÜCKEN,STADT-LAND-FLUSS", "FREIBURG,STADT-LAND-FLUSS", "STUTTGART,STADT-LAND-FLUSS", "ASCHAFFENBURG,STADT-LAND-FLUSS", "WORMS,STADT-LAND-FLUSS", "SPEYER,STADT-LAND-FLUSS", "WIESBADEN,STADT-LAND-FLUSS", "MAINZ,STADT-LAND-FLUSS", "BODENSEE,STADT-LAND-FLUSS", "WESER,STADT-LAND-FLUSS", "OLYMPIA,EREIGNIS", "AUFNAHMERITUAL,EREIGNIS", "SCHNEE,NATUR", "HEIRATSANTRAG,EREIGNIS", "BALLON,STADT-LAND-FLUSS", "HIMMEL,STADT-LAND-FLUSS", "VULKANAUSBRUCH,EREIGNIS", "FLUGZEUGABSTURZ,EREIGNIS", "PARLAMENTSWAHLEN,EREIGNIS", "EINBRUCH,EREIGNIS", "HOCHZEIT,EREIGNIS"})
        Me.ComboBox2.Location = New System.Drawing.Point(476, 258)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox2.TabIndex = 38
        Me.ComboBox2.Visible = False
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"ACETALDEHYD,FACHBEGRIFF+FREMDWORT", "MINDESTHALTBARKEITSDATUM,FACHBEGRIFF+FREMDWORT", "DESINFEKTIONSMITTEL,FACHBEGRIFF+FREMDWORT", "TRIOLOGIE,FACHBEGRIFF+FREMDWORT", "DIFFERENTIALPRODUKT,FACHBEGRIFF+FREMDWORT", "FRITTEUSE,HAUSHALT+FAMILIEN", "RELAISKONTAKT,FACHBEGRIFF+FREMDWORT", "ASSOZIATION,FACHBEGRIFF+FREMDWORT", "KONSISTENZ,FACHBEGRIFF+FREMDWORT", "REGISSEUR,PERSON", "HOMÖOPATHIE,FACHBEGRIFF+FREMDWORT", "APOSTROPH,FACHBEGRIFF+FREMDWORT", "HALLOWEEN,EREIGNIS", "SEMANTIK,FACHBEGRIFF+FREMDWORT", "PASSWORT,FACHBEGRIFF+FREMDWORT", "ELEKTRONIK,FACHBEGRIFF+FREMDWORT", "GESAMTKATALOG,FACHBEGRIFF+FREMDWORT", "MONTESSORIOTHEK,FACHBEGRIFF+FREMDWORT", "PREISLISTE,FACHBEGRIFF+FREMDWORT", "BROSCHÜRE,FACHBEGRIFF+FREMDWORT", "ÜBERSETZUNG,FACHBEGRIFF+FREMDWORT", "REDEWENDUNG,FACHBEGRIFF+FREMDWORT", "KURZGESCHICHTE,FACHBEGRIFF+FREMDWORT", "STUFENLOS,EIGENSCHAFT", "NOTIZZETTEL,HAUSHALT+FAMILIEN", "SPRECHGESCHWINDIGKEIT,FACHBEGRIFF+FREMDWORT", "INTERAKTIV,EIGENSCHAFT", "LEIDENSCHAFT,EIGENSCHAFT", "TOPMODEL,PERSON", "BATTERIE,TECHNIK", "KONSOLE,TECHNIK", "BRETTSPIEL,HAUSHALT+FAMILIEN", "RENTENVERSICHERUNG,HAUSHALT+FAMILIEN", "BERUFSUNFÄHIG,EIGENSCHAFT", "JOBSUCHMASCHINEN,HAUSHALT+FAMILIEN", "KRANKENVERSICHERUNG,HAUSHALT+FAMILIEN", "RECHTSSCHUTZVERSICHERUNG,HAUSHALT+FAMILIEN", "LEBENSVERSICHERUNG,HAUSHALT+FAMILIEN", "HAFTPFLICHTVERSICHERUNG,HAUSHALT+FAMILIEN", "GIROKONTO,FACHBEGRIFF+FREMDWORT", "BUNDESSCHATZBRIEF,FACHBEGRIFF+FREMDWORT", "DIÄT,FACHBEGRIFF+FREMDWORT", "DIABETES,FACHBEGRIFF+FREMDWORT", "WELLNESS,FREIZEIT", "BEWERBUNG,ARBEIT+BERUF", "ENERGIEKOSTEN,FACHBEGRIFF+FREMDWORT", "TAGESGELD,FACHBEGRIFF+FREMDWORT", "BAUFINANZIERUNG,FACHBEGRIFF+FREMDWORT", "FOND,FACHBEGRIFF+FREMDWORT", "BAUSPARVERTRAG,FACHBEGRIFF+FREMDWORT", "WASSERSTOFF,FACHBEGRIFF+FREMDWORT", "FLUOR,FACHBEGRIFF+FREMDWORT", "CHLOR,FACHBEGRIFF+FREMDWORT", "NUKLIDE,FACHBEGRIFF+FREMDWORT", "KERNREAKTOR,FACHBEGRIFF+FREMDWORT", "EDELGAS,FACHBEGRIFF+FREMDWORT", "COBALT,FACHBEGRIFF+FREMDWORT", "CADIUM,FACHBEGRIFF+FREMDWORT", "EISEN,FACHBEGRIFF+FREMDWORT", "BROM,FACHBEGRIFF+FREMDWORT", "DUBNIUM,FACHBEGRIFF+FREMDWORT", "KALIUM,FACHBEGRIFF+FREMDWORT", "MAGNESIUM,FACHBEGRIFF+FREMDWORT", "LITHIUM,FACHBEGRIFF+FREMDWORT", "NATRIUM,FACHBEGRIFF+FREMDWORT", "IRIDUM,FACHBEGRIFF+FREMDWORT", "TITAN,FACHBEGRIFF+FREMDWORT", "XENON,FACHBEGRIFF+FREMDWORT", "YPSILON,FACHBEGRIFF+FREMDWORT", "ALPHA,FACHBEGRIFF+FREMDWORT", "BETA,FACHBEGRIFF+FREMDWORT", "SIGMA,FACHBEGRIFF+FREMDWORT", "AKZENT,FACHBEGRIFF+FREMDWORT", "SPIRITUALITÄT,FACHBEGRIFF+FREMDWORT", "SPRACHREISE,FACHBEGRIFF+FREMDWORT", "WELTREKORD,EREIGNIS", "FUSSBALLSPIEL,EREIGNIS", "TAUCHSTATION,STADT-LAND-FLUSS", "WELTRAUMSTATION,STADT-LAND-FLUSS", "BERGBAUSCHACHT,STADT-LAND-FLUSS"})
        Me.ComboBox3.Location = New System.Drawing.Point(476, 268)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox3.TabIndex = 39
        Me.ComboBox3.Visible = False
        '
        'ComboBoxAuswahl
        '
        Me.ComboBoxAuswahl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAuswahl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAuswahl.FormattingEnabled = True
        Me.ComboBoxAuswahl.Items.AddRange(New Object() {"Leicht", "Mittel", "Schwierig"})
        Me.ComboBoxAuswahl.Location = New System.Drawing.Point(450, 261)
        Me.ComboBoxAuswahl.Name = "ComboBoxAuswahl"
        Me.ComboBoxAuswahl.Size = New System.Drawing.Size(83, 24)
        Me.ComboBoxAuswahl.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(410, 265)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 19)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Level"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(21, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 27)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Tipp"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label9.Location = New System.Drawing.Point(85, 115)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 27)
        Me.Label9.TabIndex = 43
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonÜ)
        Me.GroupBox1.Controls.Add(Me.ButtonÄ)
        Me.GroupBox1.Controls.Add(Me.ButtonÖ)
        Me.GroupBox1.Controls.Add(Me.ButtonY)
        Me.GroupBox1.Controls.Add(Me.ButtonZ)
        Me.GroupBox1.Controls.Add(Me.ButtonW)
        Me.GroupBox1.Controls.Add(Me.ButtonX)
        Me.GroupBox1.Controls.Add(Me.ButtonV)
        Me.GroupBox1.Controls.Add(Me.ButtonU)
        Me.GroupBox1.Controls.Add(Me.ButtonS)
        Me.GroupBox1.Controls.Add(Me.ButtonT)
        Me.GroupBox1.Controls.Add(Me.ButtonQ)
        Me.GroupBox1.Controls.Add(Me.ButtonR)
        Me.GroupBox1.Controls.Add(Me.ButtonP)
        Me.GroupBox1.Controls.Add(Me.ButtonO)
        Me.GroupBox1.Controls.Add(Me.ButtonM)
        Me.GroupBox1.Controls.Add(Me.ButtonN)
        Me.GroupBox1.Controls.Add(Me.ButtonK)
        Me.GroupBox1.Controls.Add(Me.ButtonL)
        Me.GroupBox1.Controls.Add(Me.ButtonI)
        Me.GroupBox1.Controls.Add(Me.ButtonJ)
        Me.GroupBox1.Controls.Add(Me.ButtonH)
        Me.GroupBox1.Controls.Add(Me.ButtonG)
        Me.GroupBox1.Controls.Add(Me.ButtonE)
        Me.GroupBox1.Controls.Add(Me.ButtonF)
        Me.GroupBox1.Controls.Add(Me.ButtonC)
        Me.GroupBox1.Controls.Add(Me.ButtonD)
        Me.GroupBox1.Controls.Add(Me.ButtonB)
        Me.GroupBox1.Controls.Add(Me.ButtonA)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 171)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(393, 115)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Buchstaben"
        '
        'GroupBox2
        '
        Me.GroupBox2.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(519, 80)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Wort"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(183, 295)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(93, 13)
        Me.LinkLabel1.TabIndex = 47
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.spieleseite.example"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 295)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Hangman 1.0 - Freeware by"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(282, 296)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(78, 13)
        Me.LinkLabel2.TabIndex = 48
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Infos zum Spiel"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(10, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(98, 102)
        Me.PictureBox2.TabIndex = 49
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(10, 17)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(98, 102)
        Me.PictureBox3.TabIndex = 50
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(10, 17)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(98, 102)
        Me.PictureBox4.TabIndex = 51
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(10, 17)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(98, 102)
        Me.PictureBox5.TabIndex = 52
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(10, 17)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(98, 102)
        Me.PictureBox6.TabIndex = 53
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(10, 17)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(98, 102)
        Me.PictureBox7.TabIndex = 54
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(10, 17)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(98, 102)
        Me.PictureBox8.TabIndex = 55
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(10, 17)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(98, 102)
        Me.PictureBox9.TabIndex = 56
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(10, 17)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(98, 102)
        Me.PictureBox10.TabIndex = 57
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox10)
        Me.GroupBox3.Controls.Add(Me.PictureBox9)
        Me.GroupBox3.Controls.Add(Me.PictureBox8)
        Me.GroupBox3.Controls.Add(Me.PictureBox7)
        Me.GroupBox3.Controls.Add(Me.PictureBox6)
        Me.GroupBox3.Controls.Add(Me.PictureBox5)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Controls.Add(Me.PictureBox3)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(415, 82)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(118, 129)
        Me.GroupBox3.TabIndex = 58
        Me.GroupBox3.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(272, 296)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "/"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(519, 295)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 60
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(411, 292)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 19)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "Limit aktivieren"
        '
        'Hangman
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SlateGray
        Me.ClientSize = New System.Drawing.Size(548, 317)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBoxAuswahl)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button_GO)
        Me.Controls.Add(Me.ComboBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Hangman"
        Me.Text = "Hangman Version 1.0"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonA As System.Windows.Forms.Button
    Friend WithEvents ButtonB As System.Windows.Forms.Button
    Friend WithEvents ButtonC As System.Windows.Forms.Button
    Friend WithEvents ButtonD As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button_GO As System.Windows.Forms.Button
    Friend WithEvents ButtonE As System.Windows.Forms.Button
    Friend WithEvents ButtonF As System.Windows.Forms.Button
    Friend WithEvents ButtonK As System.Windows.Forms.Button
    Friend WithEvents ButtonL As System.Windows.Forms.Button
    Friend WithEvents ButtonI As System.Windows.Forms.Button
    Friend WithEvents ButtonJ As System.Windows.Forms.Button
    Friend WithEvents ButtonH As System.Windows.Forms.Button
    Friend WithEvents ButtonG As System.Windows.Forms.Button
    Friend WithEvents ButtonM As System.Windows.Forms.Button
    Friend WithEvents ButtonN As System.Windows.Forms.Button
    Friend WithEvents ButtonÄ As System.Windows.Forms.Button
    Friend WithEvents ButtonÖ As System.Windows.Forms.Button
    Friend WithEvents ButtonY As System.Windows.Forms.Button
    Friend WithEvents ButtonZ As System.Windows.Forms.Button
    Friend WithEvents ButtonW As System.Windows.Forms.Button
    Friend WithEvents ButtonX As System.Windows.Forms.Button
    Friend WithEvents ButtonV As System.Windows.Forms.Button
    Friend WithEvents ButtonU As System.Windows.Forms.Button
    Friend WithEvents ButtonS As System.Windows.Forms.Button
    Friend WithEvents ButtonT As System.Windows.Forms.Button
    Friend WithEvents ButtonQ As System.Windows.Forms.Button
    Friend WithEvents ButtonR As System.Windows.Forms.Button
    Friend WithEvents ButtonP As System.Windows.Forms.Button
    Friend WithEvents ButtonO As System.Windows.Forms.Button
    Friend WithEvents ButtonÜ As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxAuswahl As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
