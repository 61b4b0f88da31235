Partial Class MELRETIX_Pruefung

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Grau = New System.Windows.Forms.Label()
        Me.Grün = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.VollautomatischeInbetriebnahme = New System.Windows.Forms.Button()
        Me.BtnAutomatischKalibrieren = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtnPlusPlus = New System.Windows.Forms.Button()
        Me.BtnPlus = New System.Windows.Forms.Button()
        Me.BtnMinus = New System.Windows.Forms.Button()
        Me.BtnMinusMinus = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SollwertZiel = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TBKraftUnten = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SollwertMax = New System.Windows.Forms.TextBox()
        Me.SollwertMin = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Step6 = New System.Windows.Forms.Button()
        Me.Step5 = New System.Windows.Forms.Button()
        Me.Step4 = New System.Windows.Forms.Button()
        Me.TBKraftOben = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Stromkalibrierwert = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Step3 = New System.Windows.Forms.Button()
        Me.Step2 = New System.Windows.Forms.Button()
        Me.Step1 = New System.Windows.Forms.Button()
        Me.Positionsnummer = New System.Windows.Forms.TextBox()
        Me.Auftragsnummer = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Seriennummer = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FormOpen = New System.Windows.Forms.Button()
        Me.Bemerkungen = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.AuftragAuswaehlen = New System.Windows.Forms.Button()
        Me.AuftragZurückgeben = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ProtokollFileName = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PDAuswahl = New System.Windows.Forms.ComboBox()
        Me.PrüfdatensatzNummer = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Unlock = New System.Windows.Forms.Button()
        Me.Anfahren = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Position = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TBEinlaufen = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ButtonEinlaufen = New System.Windows.Forms.Button()
        Me.DelayTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MSCommTorque = New System.IO.Ports.SerialPort(Me.components)
        Me.IstWertTimer = New System.Windows.Forms.Timer(Me.components)
        Me.InfoBox = New System.Windows.Forms.GroupBox()
        Me.BitteWarten = New System.Windows.Forms.GroupBox()
        Me.Infotext2 = New System.Windows.Forms.Label()
        Me.Abbruch = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Infotext = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.InfoBoxText2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.InfoBoxText = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.AllesOK = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BemerkungenSpeichern = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.AuftragsAuswahl = New System.Windows.Forms.GroupBox()
        Me.CLRAuftragsnummer = New System.Windows.Forms.Button()
        Me.SCANAuftragsnummer = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.L_PN = New System.Windows.Forms.Label()
        Me.L_Pos = New System.Windows.Forms.Label()
        Me.L_Auftr = New System.Windows.Forms.Label()
        Me.L_ArtNr = New System.Windows.Forms.Label()
        Me.L_Beschreibung = New System.Windows.Forms.Label()
        Me.L_SNR = New System.Windows.Forms.Label()
        Me.L_Nr = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PA_Abbruch = New System.Windows.Forms.Button()
        Me.PA_OK = New System.Windows.Forms.Button()
        Me.AuswahlGrid = New System.Windows.Forms.DataGridView()
        Me.GridNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridBetrAuftr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSNR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridBeschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridArtNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridAuftr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridPos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridPN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InfoBox.SuspendLayout()
        Me.BitteWarten.SuspendLayout()
        Me.AllesOK.SuspendLayout()
        Me.AuftragsAuswahl.SuspendLayout()
        CType(Me.AuswahlGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grau
        '
        Me.Grau.BackColor = System.Drawing.SystemColors.Control
        Me.Grau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Grau.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grau.Location = New System.Drawing.Point(138, 327)
        Me.Grau.Name = "Grau"
        Me.Grau.Size = New System.Drawing.Size(35, 29)
        Me.Grau.TabIndex = 148
        Me.Grau.Visible = False
        '
        'Grün
        '
        Me.Grün.BackColor = System.Drawing.Color.YellowGreen
        Me.Grün.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Grün.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grün.Location = New System.Drawing.Point(97, 327)
        Me.Grün.Name = "Grün"
        Me.Grün.Size = New System.Drawing.Size(35, 29)
        Me.Grün.TabIndex = 147
        Me.Grün.Visible = False
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(56, 327)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 29)
        Me.Label44.TabIndex = 133
        Me.Label44.Visible = False
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(15, 327)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(35, 29)
        Me.Label43.TabIndex = 132
        Me.Label43.Visible = False
        '
        'VollautomatischeInbetriebnahme
        '
        Me.VollautomatischeInbetriebnahme.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VollautomatischeInbetriebnahme.Location = New System.Drawing.Point(345, 11)
        Me.VollautomatischeInbetriebnahme.Name = "VollautomatischeInbetriebnahme"
        Me.VollautomatischeInbetriebnahme.Size = New System.Drawing.Size(676, 61)
        Me.VollautomatischeInbetriebnahme.TabIndex = 123
        Me.VollautomatischeInbetriebnahme.Text = "Vollautomatische Inbetriebnahme"
        Me.VollautomatischeInbetriebnahme.UseVisualStyleBackColor = True
        '
        'BtnAutomatischKalibrieren
        '
        Me.BtnAutomatischKalibrieren.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAutomatischKalibrieren.Location = New System.Drawing.Point(343, 343)
        Me.BtnAutomatischKalibrieren.Name = "BtnAutomatischKalibrieren"
        Me.BtnAutomatischKalibrieren.Size = New System.Drawing.Size(676, 71)
        Me.BtnAutomatischKalibrieren.TabIndex = 122
        Me.BtnAutomatischKalibrieren.Text = "3./4. Automatisch kalibrieren"
        Me.BtnAutomatischKalibrieren.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(835, 287)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 29)
        Me.Label8.TabIndex = 121
        Me.Label8.Text = " A"
        '
        'BtnPlusPlus
        '
        Me.BtnPlusPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlusPlus.Location = New System.Drawing.Point(953, 266)
        Me.BtnPlusPlus.Name = "BtnPlusPlus"
        Me.BtnPlusPlus.Size = New System.Drawing.Size(66, 72)
        Me.BtnPlusPlus.TabIndex = 120
        Me.BtnPlusPlus.Text = ">>"
        Me.BtnPlusPlus.UseVisualStyleBackColor = True
        '
        'BtnPlus
        '
        Me.BtnPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlus.Location = New System.Drawing.Point(881, 266)
        Me.BtnPlus.Name = "BtnPlus"
        Me.BtnPlus.Size = New System.Drawing.Size(66, 72)
        Me.BtnPlus.TabIndex = 119
        Me.BtnPlus.Text = ">"
        Me.BtnPlus.UseVisualStyleBackColor = True
        '
        'BtnMinus
        '
        Me.BtnMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMinus.Location = New System.Drawing.Point(656, 266)
        Me.BtnMinus.Name = "BtnMinus"
        Me.BtnMinus.Size = New System.Drawing.Size(66, 72)
        Me.BtnMinus.TabIndex = 118
        Me.BtnMinus.Text = "<"
        Me.BtnMinus.UseVisualStyleBackColor = True
        '
        'BtnMinusMinus
        '
        Me.BtnMinusMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMinusMinus.Location = New System.Drawing.Point(584, 266)
        Me.BtnMinusMinus.Name = "BtnMinusMinus"
        Me.BtnMinusMinus.Size = New System.Drawing.Size(66, 72)
        Me.BtnMinusMinus.TabIndex = 117
        Me.BtnMinusMinus.Text = "<<"
        Me.BtnMinusMinus.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(289, 514)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 29)
        Me.Label17.TabIndex = 116
        Me.Label17.Text = "kN"
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(238, 482)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 29)
        Me.Label16.TabIndex = 115
        Me.Label16.Text = "Max:"
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(178, 516)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 29)
        Me.Label14.TabIndex = 114
        Me.Label14.Text = "kN"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(122, 482)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 29)
        Me.Label15.TabIndex = 113
        Me.Label15.Text = "Mitte:"
        '
        'SollwertZiel
        '
        Me.SollwertZiel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SollwertZiel.Location = New System.Drawing.Point(122, 516)
        Me.SollwertZiel.Name = "SollwertZiel"
        Me.SollwertZiel.Size = New System.Drawing.Size(50, 29)
        Me.SollwertZiel.TabIndex = 112
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(67, 516)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 29)
        Me.Label9.TabIndex = 111
        Me.Label9.Text = "kN"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(11, 482)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 29)
        Me.Label13.TabIndex = 110
        Me.Label13.Text = "Min:"
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(295, 399)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 29)
        Me.Label12.TabIndex = 109
        Me.Label12.Text = "kN"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(295, 364)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 29)
        Me.Label11.TabIndex = 108
        Me.Label11.Text = "kN"
        '
        'TBKraftUnten
        '
        Me.TBKraftUnten.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBKraftUnten.Location = New System.Drawing.Point(202, 399)
        Me.TBKraftUnten.Name = "TBKraftUnten"
        Me.TBKraftUnten.Size = New System.Drawing.Size(87, 29)
        Me.TBKraftUnten.TabIndex = 107
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 399)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(186, 29)
        Me.Label10.TabIndex = 106
        Me.Label10.Text = " Kraft nach unten:"
        '
        'SollwertMax
        '
        Me.SollwertMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SollwertMax.Location = New System.Drawing.Point(238, 514)
        Me.SollwertMax.Name = "SollwertMax"
        Me.SollwertMax.Size = New System.Drawing.Size(45, 29)
        Me.SollwertMax.TabIndex = 105
        '
        'SollwertMin
        '
        Me.SollwertMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SollwertMin.Location = New System.Drawing.Point(11, 514)
        Me.SollwertMin.Name = "SollwertMin"
        Me.SollwertMin.Size = New System.Drawing.Size(50, 29)
        Me.SollwertMin.TabIndex = 104
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 450)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(326, 29)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = " Kraft Sollwerte:"
        '
        'Step6
        '
        Me.Step6.Enabled = False
        Me.Step6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Step6.Location = New System.Drawing.Point(343, 559)
        Me.Step6.Name = "Step6"
        Me.Step6.Size = New System.Drawing.Size(676, 67)
        Me.Step6.TabIndex = 102
        Me.Step6.Text = "6. Alles Speichern . EEPROM-Init"
        Me.Step6.UseVisualStyleBackColor = True
        '
        'Step5
        '
        Me.Step5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Step5.Location = New System.Drawing.Point(343, 491)
        Me.Step5.Name = "Step5"
        Me.Step5.Size = New System.Drawing.Size(676, 62)
        Me.Step5.TabIndex = 101
        Me.Step5.Text = "5. Fahrt auf Spannposition"
        Me.Step5.UseVisualStyleBackColor = True
        '
        'Step4
        '
        Me.Step4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Step4.Location = New System.Drawing.Point(684, 420)
        Me.Step4.Name = "Step4"
        Me.Step4.Size = New System.Drawing.Size(335, 68)
        Me.Step4.TabIndex = 99
        Me.Step4.Text = "4. Fahrt 0%  Kraft messen"
        Me.Step4.UseVisualStyleBackColor = True
        '
        'TBKraftOben
        '
        Me.TBKraftOben.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBKraftOben.Location = New System.Drawing.Point(202, 364)
        Me.TBKraftOben.Name = "TBKraftOben"
        Me.TBKraftOben.Size = New System.Drawing.Size(87, 29)
        Me.TBKraftOben.TabIndex = 98
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 363)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(186, 29)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = " Kraft nach oben:"
        '
        'Stromkalibrierwert
        '
        Me.Stromkalibrierwert.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stromkalibrierwert.Location = New System.Drawing.Point(735, 287)
        Me.Stromkalibrierwert.Name = "Stromkalibrierwert"
        Me.Stromkalibrierwert.Size = New System.Drawing.Size(95, 29)
        Me.Stromkalibrierwert.TabIndex = 96
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(343, 265)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(235, 75)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = " Stromkalibrierwert des Antriebs:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Step3
        '
        Me.Step3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Step3.Location = New System.Drawing.Point(343, 420)
        Me.Step3.Name = "Step3"
        Me.Step3.Size = New System.Drawing.Size(335, 68)
        Me.Step3.TabIndex = 94
        Me.Step3.Text = "3. Fahrt 100% Kraft messen"
        Me.Step3.UseVisualStyleBackColor = True
        '
        'Step2
        '
        Me.Step2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Step2.Location = New System.Drawing.Point(345, 140)
        Me.Step2.Name = "Step2"
        Me.Step2.Size = New System.Drawing.Size(676, 55)
        Me.Step2.TabIndex = 93
        Me.Step2.Text = "2. Fahrt auf Spannposition"
        Me.Step2.UseVisualStyleBackColor = True
        '
        'Step1
        '
        Me.Step1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Step1.Location = New System.Drawing.Point(345, 78)
        Me.Step1.Name = "Step1"
        Me.Step1.Size = New System.Drawing.Size(676, 56)
        Me.Step1.TabIndex = 92
        Me.Step1.Text = "1. Null anfahren (mit Prüfdatensatz)"
        Me.Step1.UseVisualStyleBackColor = True
        '
        'Positionsnummer
        '
        Me.Positionsnummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Positionsnummer.Location = New System.Drawing.Point(290, 137)
        Me.Positionsnummer.Name = "Positionsnummer"
        Me.Positionsnummer.Size = New System.Drawing.Size(38, 29)
        Me.Positionsnummer.TabIndex = 91
        '
        'Auftragsnummer
        '
        Me.Auftragsnummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auftragsnummer.Location = New System.Drawing.Point(202, 137)
        Me.Auftragsnummer.Name = "Auftragsnummer"
        Me.Auftragsnummer.Size = New System.Drawing.Size(82, 29)
        Me.Auftragsnummer.TabIndex = 90
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(186, 29)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = " Auftragsnummer:"
        '
        'Seriennummer
        '
        Me.Seriennummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seriennummer.Location = New System.Drawing.Point(246, 172)
        Me.Seriennummer.Name = "Seriennummer"
        Me.Seriennummer.Size = New System.Drawing.Size(82, 29)
        Me.Seriennummer.TabIndex = 88
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 29)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = " SerienNr. des Antriebs:"
        '
        'FormOpen
        '
        Me.FormOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOpen.Location = New System.Drawing.Point(10, 559)
        Me.FormOpen.Name = "FormOpen"
        Me.FormOpen.Size = New System.Drawing.Size(319, 66)
        Me.FormOpen.TabIndex = 124
        Me.FormOpen.Text = "Datenfelder  Anzeigen"
        Me.FormOpen.UseVisualStyleBackColor = True
        '
        'Bemerkungen
        '
        Me.Bemerkungen.Location = New System.Drawing.Point(345, 676)
        Me.Bemerkungen.Multiline = True
        Me.Bemerkungen.Name = "Bemerkungen"
        Me.Bemerkungen.Size = New System.Drawing.Size(675, 75)
        Me.Bemerkungen.TabIndex = 125
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(345, 643)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(306, 29)
        Me.Label28.TabIndex = 126
        Me.Label28.Text = "Bemerkungen (für Protokoll)"
        '
        'AuftragAuswaehlen
        '
        Me.AuftragAuswaehlen.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuftragAuswaehlen.Location = New System.Drawing.Point(12, 12)
        Me.AuftragAuswaehlen.Name = "AuftragAuswaehlen"
        Me.AuftragAuswaehlen.Size = New System.Drawing.Size(318, 72)
        Me.AuftragAuswaehlen.TabIndex = 127
        Me.AuftragAuswaehlen.Text = "Auswählen..."
        Me.AuftragAuswaehlen.UseVisualStyleBackColor = True
        '
        'AuftragZurückgeben
        '
        Me.AuftragZurückgeben.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuftragZurückgeben.Location = New System.Drawing.Point(11, 268)
        Me.AuftragZurückgeben.Name = "AuftragZurückgeben"
        Me.AuftragZurückgeben.Size = New System.Drawing.Size(318, 46)
        Me.AuftragZurückgeben.TabIndex = 130
        Me.AuftragZurückgeben.Text = "Auftrag Zurückgeben"
        Me.AuftragZurückgeben.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(11, 327)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(318, 11)
        Me.Label40.TabIndex = 129
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(10, 107)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(318, 27)
        Me.Label39.TabIndex = 128
        Me.Label39.Text = " Aktueller Prüfauftrag:"
        '
        'ProtokollFileName
        '
        Me.ProtokollFileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProtokollFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtokollFileName.Location = New System.Drawing.Point(655, 643)
        Me.ProtokollFileName.Name = "ProtokollFileName"
        Me.ProtokollFileName.Size = New System.Drawing.Size(364, 29)
        Me.ProtokollFileName.TabIndex = 131
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(10, 209)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(318, 27)
        Me.Label45.TabIndex = 134
        Me.Label45.Text = " Prüfdatensatz-Nummer:"
        '
        'PDAuswahl
        '
        Me.PDAuswahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDAuswahl.FormattingEnabled = True
        Me.PDAuswahl.Location = New System.Drawing.Point(10, 236)
        Me.PDAuswahl.Name = "PDAuswahl"
        Me.PDAuswahl.Size = New System.Drawing.Size(318, 26)
        Me.PDAuswahl.TabIndex = 135
        '
        'PrüfdatensatzNummer
        '
        Me.PrüfdatensatzNummer.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PrüfdatensatzNummer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrüfdatensatzNummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrüfdatensatzNummer.Location = New System.Drawing.Point(11, 235)
        Me.PrüfdatensatzNummer.Name = "PrüfdatensatzNummer"
        Me.PrüfdatensatzNummer.Size = New System.Drawing.Size(318, 27)
        Me.PrüfdatensatzNummer.TabIndex = 100
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(172, 703)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(156, 29)
        Me.Label47.TabIndex = 141
        Me.Label47.Text = " "
        '
        'Unlock
        '
        Me.Unlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unlock.Location = New System.Drawing.Point(15, 703)
        Me.Unlock.Name = "Unlock"
        Me.Unlock.Size = New System.Drawing.Size(151, 29)
        Me.Unlock.TabIndex = 140
        Me.Unlock.Text = "Unlock"
        Me.Unlock.UseVisualStyleBackColor = True
        '
        'Anfahren
        '
        Me.Anfahren.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Anfahren.Location = New System.Drawing.Point(177, 668)
        Me.Anfahren.Name = "Anfahren"
        Me.Anfahren.Size = New System.Drawing.Size(151, 29)
        Me.Anfahren.TabIndex = 139
        Me.Anfahren.Text = "Anfahren"
        Me.Anfahren.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(135, 668)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(37, 29)
        Me.Label46.TabIndex = 138
        Me.Label46.Text = "%"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 668)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 29)
        Me.Label6.TabIndex = 137
        Me.Label6.Text = "Pos:"
        '
        'Position
        '
        Me.Position.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Position.Location = New System.Drawing.Point(82, 668)
        Me.Position.Name = "Position"
        Me.Position.Size = New System.Drawing.Size(50, 29)
        Me.Position.TabIndex = 136
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(12, 647)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(318, 11)
        Me.Label48.TabIndex = 142
        '
        'TBEinlaufen
        '
        Me.TBEinlaufen.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TBEinlaufen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBEinlaufen.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBEinlaufen.Location = New System.Drawing.Point(853, 217)
        Me.TBEinlaufen.Name = "TBEinlaufen"
        Me.TBEinlaufen.Size = New System.Drawing.Size(94, 24)
        Me.TBEinlaufen.TabIndex = 144
        Me.TBEinlaufen.Text = "3"
        Me.TBEinlaufen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(852, 206)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(96, 49)
        Me.Label51.TabIndex = 146
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(954, 206)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(67, 49)
        Me.Label50.TabIndex = 145
        Me.Label50.Text = "...mal"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonEinlaufen
        '
        Me.ButtonEinlaufen.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEinlaufen.Location = New System.Drawing.Point(343, 206)
        Me.ButtonEinlaufen.Name = "ButtonEinlaufen"
        Me.ButtonEinlaufen.Size = New System.Drawing.Size(503, 49)
        Me.ButtonEinlaufen.TabIndex = 143
        Me.ButtonEinlaufen.Text = "Einlaufen..."
        Me.ButtonEinlaufen.UseVisualStyleBackColor = True
        '
        'MSCommTorque
        '
        Me.MSCommTorque.DataBits = 7
        Me.MSCommTorque.Parity = System.IO.Ports.Parity.Odd
        '
        'InfoBox
        '
        Me.InfoBox.BackColor = System.Drawing.Color.DarkOrange
        Me.InfoBox.Controls.Add(Me.InfoBoxText2)
        Me.InfoBox.Controls.Add(Me.Label18)
        Me.InfoBox.Controls.Add(Me.Label23)
        Me.InfoBox.Controls.Add(Me.InfoBoxText)
        Me.InfoBox.Controls.Add(Me.OkButton)
        Me.InfoBox.Location = New System.Drawing.Point(1042, 12)
        Me.InfoBox.Name = "InfoBox"
        Me.InfoBox.Size = New System.Drawing.Size(1046, 775)
        Me.InfoBox.TabIndex = 149
        Me.InfoBox.TabStop = False
        Me.InfoBox.Visible = False
        '
        'BitteWarten
        '
        Me.BitteWarten.BackColor = System.Drawing.Color.YellowGreen
        Me.BitteWarten.Controls.Add(Me.Infotext2)
        Me.BitteWarten.Controls.Add(Me.Abbruch)
        Me.BitteWarten.Controls.Add(Me.Label22)
        Me.BitteWarten.Controls.Add(Me.Label21)
        Me.BitteWarten.Controls.Add(Me.Label20)
        Me.BitteWarten.Controls.Add(Me.Label19)
        Me.BitteWarten.Controls.Add(Me.Infotext)
        Me.BitteWarten.Controls.Add(Me.Label54)
        Me.BitteWarten.Location = New System.Drawing.Point(16, 0)
        Me.BitteWarten.Name = "BitteWarten"
        Me.BitteWarten.Size = New System.Drawing.Size(1046, 747)
        Me.BitteWarten.TabIndex = 151
        Me.BitteWarten.TabStop = False
        Me.BitteWarten.Visible = False
        '
        'Infotext2
        '
        Me.Infotext2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infotext2.Location = New System.Drawing.Point(243, 530)
        Me.Infotext2.Name = "Infotext2"
        Me.Infotext2.Size = New System.Drawing.Size(576, 37)
        Me.Infotext2.TabIndex = 21
        Me.Infotext2.Text = "xxxxx"
        '
        'Abbruch
        '
        Me.Abbruch.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbruch.Location = New System.Drawing.Point(243, 579)
        Me.Abbruch.Name = "Abbruch"
        Me.Abbruch.Size = New System.Drawing.Size(565, 61)
        Me.Abbruch.TabIndex = 20
        Me.Abbruch.Text = "Abbrechen"
        Me.Abbruch.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Gray
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(243, 511)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(565, 10)
        Me.Label22.TabIndex = 19
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Gray
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(243, 464)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(565, 10)
        Me.Label21.TabIndex = 18
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Gray
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(237, 246)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(571, 10)
        Me.Label20.TabIndex = 17
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Gray
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(236, 90)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(572, 10)
        Me.Label19.TabIndex = 16
        '
        'Infotext
        '
        Me.Infotext.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infotext.Location = New System.Drawing.Point(243, 474)
        Me.Infotext.Name = "Infotext"
        Me.Infotext.Size = New System.Drawing.Size(576, 37)
        Me.Infotext.TabIndex = 15
        Me.Infotext.Text = "Infotext..."
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(382, 130)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(298, 116)
        Me.Label54.TabIndex = 14
        Me.Label54.Text = "Bitte Warten...."
        '
        'InfoBoxText2
        '
        Me.InfoBoxText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBoxText2.Location = New System.Drawing.Point(268, 172)
        Me.InfoBoxText2.Name = "InfoBoxText2"
        Me.InfoBoxText2.Size = New System.Drawing.Size(516, 124)
        Me.InfoBoxText2.TabIndex = 29
        Me.InfoBoxText2.Text = "xxxxxxx"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Gray
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(232, 296)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(571, 10)
        Me.Label18.TabIndex = 28
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Gray
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(231, 80)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(572, 10)
        Me.Label23.TabIndex = 27
        '
        'InfoBoxText
        '
        Me.InfoBoxText.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBoxText.Location = New System.Drawing.Point(268, 108)
        Me.InfoBoxText.Name = "InfoBoxText"
        Me.InfoBoxText.Size = New System.Drawing.Size(516, 46)
        Me.InfoBoxText.TabIndex = 26
        Me.InfoBoxText.Text = "xxxxxxx"
        '
        'OkButton
        '
        Me.OkButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.Location = New System.Drawing.Point(238, 422)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(565, 214)
        Me.OkButton.TabIndex = 24
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'AllesOK
        '
        Me.AllesOK.BackColor = System.Drawing.Color.Chartreuse
        Me.AllesOK.Controls.Add(Me.Label24)
        Me.AllesOK.Controls.Add(Me.Label25)
        Me.AllesOK.Controls.Add(Me.Label26)
        Me.AllesOK.Controls.Add(Me.Label27)
        Me.AllesOK.Controls.Add(Me.Button1)
        Me.AllesOK.Location = New System.Drawing.Point(83, 0)
        Me.AllesOK.Name = "AllesOK"
        Me.AllesOK.Size = New System.Drawing.Size(1046, 747)
        Me.AllesOK.TabIndex = 63
        Me.AllesOK.TabStop = False
        Me.AllesOK.Visible = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(250, 155)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(516, 46)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "Erfolgreich!"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Gray
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(214, 219)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(571, 10)
        Me.Label25.TabIndex = 33
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Gray
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(213, 63)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(572, 10)
        Me.Label26.TabIndex = 32
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(250, 91)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(516, 46)
        Me.Label27.TabIndex = 31
        Me.Label27.Text = "Inbetriebname "
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(231, 412)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(565, 214)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BemerkungenSpeichern
        '
        Me.BemerkungenSpeichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BemerkungenSpeichern.Location = New System.Drawing.Point(12, 757)
        Me.BemerkungenSpeichern.Name = "BemerkungenSpeichern"
        Me.BemerkungenSpeichern.Size = New System.Drawing.Size(1009, 30)
        Me.BemerkungenSpeichern.TabIndex = 151
        Me.BemerkungenSpeichern.Text = "Bemerkungen im Protokoll speichern"
        Me.BemerkungenSpeichern.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'AuftragsAuswahl
        '
        Me.AuftragsAuswahl.Controls.Add(Me.CLRAuftragsnummer)
        Me.AuftragsAuswahl.Controls.Add(Me.SCANAuftragsnummer)
        Me.AuftragsAuswahl.Controls.Add(Me.Label42)
        Me.AuftragsAuswahl.Controls.Add(Me.Label41)
        Me.AuftragsAuswahl.Controls.Add(Me.Label38)
        Me.AuftragsAuswahl.Controls.Add(Me.Label37)
        Me.AuftragsAuswahl.Controls.Add(Me.L_PN)
        Me.AuftragsAuswahl.Controls.Add(Me.L_Pos)
        Me.AuftragsAuswahl.Controls.Add(Me.L_Auftr)
        Me.AuftragsAuswahl.Controls.Add(Me.L_ArtNr)
        Me.AuftragsAuswahl.Controls.Add(Me.L_Beschreibung)
        Me.AuftragsAuswahl.Controls.Add(Me.L_SNR)
        Me.AuftragsAuswahl.Controls.Add(Me.L_Nr)
        Me.AuftragsAuswahl.Controls.Add(Me.Label36)
        Me.AuftragsAuswahl.Controls.Add(Me.Label35)
        Me.AuftragsAuswahl.Controls.Add(Me.Label34)
        Me.AuftragsAuswahl.Controls.Add(Me.Label33)
        Me.AuftragsAuswahl.Controls.Add(Me.Label32)
        Me.AuftragsAuswahl.Controls.Add(Me.Label31)
        Me.AuftragsAuswahl.Controls.Add(Me.Label30)
        Me.AuftragsAuswahl.Controls.Add(Me.Label29)
        Me.AuftragsAuswahl.Controls.Add(Me.PA_Abbruch)
        Me.AuftragsAuswahl.Controls.Add(Me.PA_OK)
        Me.AuftragsAuswahl.Controls.Add(Me.AuswahlGrid)
        Me.AuftragsAuswahl.Location = New System.Drawing.Point(1027, 5)
        Me.AuftragsAuswahl.Name = "AuftragsAuswahl"
        Me.AuftragsAuswahl.Size = New System.Drawing.Size(1018, 776)
        Me.AuftragsAuswahl.TabIndex = 152
        Me.AuftragsAuswahl.TabStop = False
        Me.AuftragsAuswahl.Visible = False
        '
        'CLRAuftragsnummer
        '
        Me.CLRAuftragsnummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CLRAuftragsnummer.Location = New System.Drawing.Point(933, 8)
        Me.CLRAuftragsnummer.Name = "CLRAuftragsnummer"
        Me.CLRAuftragsnummer.Size = New System.Drawing.Size(67, 33)
        Me.CLRAuftragsnummer.TabIndex = 63
        Me.CLRAuftragsnummer.Text = "CLR"
        Me.CLRAuftragsnummer.UseVisualStyleBackColor = True
        '
        'SCANAuftragsnummer
        '
        Me.SCANAuftragsnummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCANAuftragsnummer.Location = New System.Drawing.Point(845, 10)
        Me.SCANAuftragsnummer.Name = "SCANAuftragsnummer"
        Me.SCANAuftragsnummer.Size = New System.Drawing.Size(82, 29)
        Me.SCANAuftragsnummer.TabIndex = 35
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(659, 10)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(186, 29)
        Me.Label42.TabIndex = 34
        Me.Label42.Text = " Auftragsnummer:"
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(160, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(87, 29)
        Me.Label41.TabIndex = 33
        Me.Label41.Text = " SNR:"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 636)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(989, 10)
        Me.Label38.TabIndex = 32
        Me.Label38.Text = " "
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 576)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(989, 10)
        Me.Label37.TabIndex = 31
        Me.Label37.Text = " "
        '
        'L_PN
        '
        Me.L_PN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_PN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_PN.Location = New System.Drawing.Point(957, 595)
        Me.L_PN.Name = "L_PN"
        Me.L_PN.Size = New System.Drawing.Size(43, 29)
        Me.L_PN.TabIndex = 30
        Me.L_PN.Text = " "
        '
        'L_Pos
        '
        Me.L_Pos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Pos.Location = New System.Drawing.Point(903, 596)
        Me.L_Pos.Name = "L_Pos"
        Me.L_Pos.Size = New System.Drawing.Size(48, 29)
        Me.L_Pos.TabIndex = 29
        Me.L_Pos.Text = " "
        '
        'L_Auftr
        '
        Me.L_Auftr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Auftr.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Auftr.Location = New System.Drawing.Point(786, 596)
        Me.L_Auftr.Name = "L_Auftr"
        Me.L_Auftr.Size = New System.Drawing.Size(111, 29)
        Me.L_Auftr.TabIndex = 28
        Me.L_Auftr.Text = " "
        '
        'L_ArtNr
        '
        Me.L_ArtNr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_ArtNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_ArtNr.Location = New System.Drawing.Point(654, 596)
        Me.L_ArtNr.Name = "L_ArtNr"
        Me.L_ArtNr.Size = New System.Drawing.Size(126, 29)
        Me.L_ArtNr.TabIndex = 27
        Me.L_ArtNr.Text = " "
        '
        'L_Beschreibung
        '
        Me.L_Beschreibung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Beschreibung.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Beschreibung.Location = New System.Drawing.Point(171, 596)
        Me.L_Beschreibung.Name = "L_Beschreibung"
        Me.L_Beschreibung.Size = New System.Drawing.Size(477, 29)
        Me.L_Beschreibung.TabIndex = 26
        Me.L_Beschreibung.Text = " "
        '
        'L_SNR
        '
        Me.L_SNR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_SNR.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_SNR.Location = New System.Drawing.Point(50, 596)
        Me.L_SNR.Name = "L_SNR"
        Me.L_SNR.Size = New System.Drawing.Size(115, 29)
        Me.L_SNR.TabIndex = 25
        Me.L_SNR.Text = " "
        '
        'L_Nr
        '
        Me.L_Nr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Nr.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Nr.Location = New System.Drawing.Point(6, 595)
        Me.L_Nr.Name = "L_Nr"
        Me.L_Nr.Size = New System.Drawing.Size(38, 29)
        Me.L_Nr.TabIndex = 24
        Me.L_Nr.Text = " "
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(957, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 29)
        Me.Label36.TabIndex = 23
        Me.Label36.Text = " PN"
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(903, 49)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 29)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = " Pos"
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(801, 49)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 29)
        Me.Label34.TabIndex = 21
        Me.Label34.Text = " Auftr.Nr:"
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(705, 49)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(90, 29)
        Me.Label33.TabIndex = 20
        Me.Label33.Text = " ArtNum:"
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(253, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(446, 29)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = " Beschreibung:"
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(50, 49)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 29)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = " BetrAuftr:"
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 29)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = "Nr"
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(656, 29)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = " Bitte Prüfauftrag auswählen:"
        '
        'PA_Abbruch
        '
        Me.PA_Abbruch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PA_Abbruch.Location = New System.Drawing.Point(668, 653)
        Me.PA_Abbruch.Name = "PA_Abbruch"
        Me.PA_Abbruch.Size = New System.Drawing.Size(332, 52)
        Me.PA_Abbruch.TabIndex = 2
        Me.PA_Abbruch.Text = "Abbruch"
        Me.PA_Abbruch.UseVisualStyleBackColor = True
        '
        'PA_OK
        '
        Me.PA_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PA_OK.Location = New System.Drawing.Point(6, 653)
        Me.PA_OK.Name = "PA_OK"
        Me.PA_OK.Size = New System.Drawing.Size(656, 52)
        Me.PA_OK.TabIndex = 1
        Me.PA_OK.Text = "OK"
        Me.PA_OK.UseVisualStyleBackColor = True
        '
        'AuswahlGrid
        '
        Me.AuswahlGrid.AllowUserToAddRows = False
        Me.AuswahlGrid.AllowUserToDeleteRows = False
        Me.AuswahlGrid.AllowUserToResizeRows = False
        Me.AuswahlGrid.ColumnHeadersVisible = False
        Me.AuswahlGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridNr, Me.GridBetrAuftr, Me.GridSNR, Me.GridBeschreibung, Me.GridArtNr, Me.GridAuftr, Me.GridPos, Me.GridPN})
        Me.AuswahlGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuswahlGrid.Location = New System.Drawing.Point(6, 80)
        Me.AuswahlGrid.MultiSelect = False
        Me.AuswahlGrid.Name = "AuswahlGrid"
        Me.AuswahlGrid.ReadOnly = True
        Me.AuswahlGrid.RowHeadersVisible = False
        Me.AuswahlGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AuswahlGrid.Size = New System.Drawing.Size(1009, 490)
        Me.AuswahlGrid.TabIndex = 36
        '
        'GridNr
        '
        Me.GridNr.HeaderText = "Nr"
        Me.GridNr.Name = "GridNr"
        Me.GridNr.ReadOnly = True
        Me.GridNr.Width = 44
        '
        'GridBetrAuftr
        '
        Me.GridBetrAuftr.HeaderText = "BetrAuftr"
        Me.GridBetrAuftr.Name = "GridBetrAuftr"
        Me.GridBetrAuftr.ReadOnly = True
        Me.GridBetrAuftr.Width = 110
        '
        'GridSNR
        '
        Me.GridSNR.HeaderText = "SNR"
        Me.GridSNR.Name = "GridSNR"
        Me.GridSNR.ReadOnly = True
        Me.GridSNR.Width = 93
        '
        'GridBeschreibung
        '
        Me.GridBeschreibung.HeaderText = "Beschreibung"
        Me.GridBeschreibung.Name = "GridBeschreibung"
        Me.GridBeschreibung.ReadOnly = True
        Me.GridBeschreibung.Width = 452
        '
        'GridArtNr
        '
        Me.GridArtNr.HeaderText = "ArtNum"
        Me.GridArtNr.Name = "GridArtNr"
        Me.GridArtNr.ReadOnly = True
        Me.GridArtNr.Width = 96
        '
        'GridAuftr
        '
        Me.GridAuftr.HeaderText = "Auftr.Nr"
        Me.GridAuftr.Name = "GridAuftr"
        Me.GridAuftr.ReadOnly = True
        Me.GridAuftr.Width = 102
        '
        'GridPos
        '
        Me.GridPos.HeaderText = "Pos"
        Me.GridPos.Name = "GridPos"
        Me.GridPos.ReadOnly = True
        Me.GridPos.Width = 54
        '
        'GridPN
        '
        Me.GridPN.HeaderText = "PN"
        Me.GridPN.Name = "GridPN"
        Me.GridPN.ReadOnly = True
        Me.GridPN.Width = 43
        '
        'MELRETIX_Pruefung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1306, 783)
        Me.Controls.Add(Me.BitteWarten)
        Me.Controls.Add(Me.AllesOK)
        Me.Controls.Add(Me.AuftragsAuswahl)
        Me.Controls.Add(Me.BemerkungenSpeichern)
        Me.Controls.Add(Me.InfoBox)
        Me.Controls.Add(Me.Grau)
        Me.Controls.Add(Me.Grün)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.VollautomatischeInbetriebnahme)
        Me.Controls.Add(Me.BtnAutomatischKalibrieren)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.BtnPlusPlus)
        Me.Controls.Add(Me.BtnPlus)
        Me.Controls.Add(Me.BtnMinus)
        Me.Controls.Add(Me.BtnMinusMinus)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.SollwertZiel)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TBKraftUnten)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.SollwertMax)
        Me.Controls.Add(Me.SollwertMin)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Step6)
        Me.Controls.Add(Me.Step5)
        Me.Controls.Add(Me.Step4)
        Me.Controls.Add(Me.TBKraftOben)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Stromkalibrierwert)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Step3)
        Me.Controls.Add(Me.Step2)
        Me.Controls.Add(Me.Step1)
        Me.Controls.Add(Me.Positionsnummer)
        Me.Controls.Add(Me.Auftragsnummer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Seriennummer)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FormOpen)
        Me.Controls.Add(Me.Bemerkungen)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.AuftragAuswaehlen)
        Me.Controls.Add(Me.AuftragZurückgeben)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.ProtokollFileName)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.PDAuswahl)
        Me.Controls.Add(Me.PrüfdatensatzNummer)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Unlock)
        Me.Controls.Add(Me.Anfahren)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Position)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.TBEinlaufen)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.ButtonEinlaufen)
        Me.Name = "MELRETIX_Pruefung"
        Me.Text = "MELRETIX-Prüfung"
        Me.InfoBox.ResumeLayout(False)
        Me.BitteWarten.ResumeLayout(False)
        Me.AllesOK.ResumeLayout(False)
        CType(Me.AuswahlGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AuftragsAuswahl.ResumeLayout(False)
        Me.AuftragsAuswahl.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
