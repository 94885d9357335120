Partial Class Principal
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.ConsoRef4.Location = New System.Drawing.Point(154, 78)
        Me.ConsoRef4.Name = "ConsoRef4"
        Me.ConsoRef4.Size = New System.Drawing.Size(59, 23)
        Me.ConsoRef4.TabIndex = 16
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(7, 81)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(141, 15)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Consommation ECS (l/j) :"
        '
        'TypeLogement4
        '
        Me.TypeLogement4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TypeLogement4.FormattingEnabled = True
        Me.TypeLogement4.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5 et plus"})
        Me.TypeLogement4.Location = New System.Drawing.Point(154, 49)
        Me.TypeLogement4.Name = "TypeLogement4"
        Me.TypeLogement4.Size = New System.Drawing.Size(121, 23)
        Me.TypeLogement4.TabIndex = 15
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(6, 52)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 15)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "Type d'appartement :"
        '
        'NbLogement4
        '
        Me.NbLogement4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NbLogement4.Location = New System.Drawing.Point(154, 20)
        Me.NbLogement4.Name = "NbLogement4"
        Me.NbLogement4.Size = New System.Drawing.Size(59, 23)
        Me.NbLogement4.TabIndex = 14
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(6, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 15)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "Nombre :"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Conso2_Icon)
        Me.GroupBox3.Controls.Add(Me.Help_Appartement2_Picto)
        Me.GroupBox3.Controls.Add(Me.Ballon2Icon)
        Me.GroupBox3.Controls.Add(Me.CaracAppoint2)
        Me.GroupBox3.Controls.Add(Me.LabelAppoint2)
        Me.GroupBox3.Controls.Add(Me.ConsoEntretien2)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.SurfaceEchangeur2)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.VolBallon2)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.ComboBallon2)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.ConsoRef2)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.TypeLogement2)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.NbLogement2)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox3.Location = New System.Drawing.Point(347, 122)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(325, 255)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Appartement catégorie 2"
        '
        'Conso2_Icon
        '
        Me.Conso2_Icon.Image = CType(resources.GetObject("Conso2_Icon.Image"), System.Drawing.Image)
        Me.Conso2_Icon.Location = New System.Drawing.Point(294, 88)
        Me.Conso2_Icon.Name = "Conso2_Icon"
        Me.Conso2_Icon.Size = New System.Drawing.Size(16, 16)
        Me.Conso2_Icon.TabIndex = 42
        Me.Conso2_Icon.TabStop = False
        '
        'CaracAppoint2
        '
        Me.CaracAppoint2.BackColor = System.Drawing.Color.White
        Me.CaracAppoint2.Location = New System.Drawing.Point(232, 225)
        Me.CaracAppoint2.Name = "CaracAppoint2"
        Me.CaracAppoint2.ReadOnly = True
        Me.CaracAppoint2.Size = New System.Drawing.Size(59, 23)
        Me.CaracAppoint2.TabIndex = 31
        '
        'LabelAppoint2
        '
        Me.LabelAppoint2.AutoSize = True
        Me.LabelAppoint2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAppoint2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAppoint2.Location = New System.Drawing.Point(6, 229)
        Me.LabelAppoint2.Name = "LabelAppoint2"
        Me.LabelAppoint2.Size = New System.Drawing.Size(223, 15)
        Me.LabelAppoint2.TabIndex = 30
        Me.LabelAppoint2.Text = "Puissance résistance élec appoint (W) :"
        '
        'ConsoEntretien2
        '
        Me.ConsoEntretien2.BackColor = System.Drawing.Color.White
        Me.ConsoEntretien2.Location = New System.Drawing.Point(232, 197)
        Me.ConsoEntretien2.Name = "ConsoEntretien2"
        Me.ConsoEntretien2.ReadOnly = True
        Me.ConsoEntretien2.Size = New System.Drawing.Size(59, 23)
        Me.ConsoEntretien2.TabIndex = 29
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(6, 200)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(220, 15)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "Constante refroidissement (kWh/24h) :"
        '
        'SurfaceEchangeur2
        '
        Me.SurfaceEchangeur2.BackColor = System.Drawing.Color.White
        Me.SurfaceEchangeur2.Location = New System.Drawing.Point(232, 167)
        Me.SurfaceEchangeur2.Name = "SurfaceEchangeur2"
        Me.SurfaceEchangeur2.ReadOnly = True
        Me.SurfaceEchangeur2.Size = New System.Drawing.Size(59, 23)
        Me.SurfaceEchangeur2.TabIndex = 27
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(6, 170)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(181, 15)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Surface Echangeur Solaire (m²) :"
        '
        'VolBallon2
        '
        Me.VolBallon2.BackColor = System.Drawing.Color.White
        Me.VolBallon2.Location = New System.Drawing.Point(232, 137)
        Me.VolBallon2.Name = "VolBallon2"
        Me.VolBallon2.ReadOnly = True
        Me.VolBallon2.Size = New System.Drawing.Size(59, 23)
        Me.VolBallon2.TabIndex = 25
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(6, 142)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 15)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "Volume (litres) :"
        '
        'ComboBallon2
        '
        Me.ComboBallon2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBallon2.DropDownWidth = 300
        Me.ComboBallon2.FormattingEnabled = True
        Me.ComboBallon2.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5"})
        Me.ComboBallon2.Location = New System.Drawing.Point(58, 108)
        Me.ComboBallon2.Name = "ComboBallon2"
        Me.ComboBallon2.Size = New System.Drawing.Size(233, 23)
        Me.ComboBallon2.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(6, 111)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 15)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Ballon :"
        '
        'ConsoRef2
        '
        Me.ConsoRef2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ConsoRef2.Location = New System.Drawing.Point(154, 81)
        Me.ConsoRef2.Name = "ConsoRef2"
        Me.ConsoRef2.Size = New System.Drawing.Size(59, 23)
        Me.ConsoRef2.TabIndex = 8
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(6, 84)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(141, 15)
        Me.Label22.TabIndex = 20
        Me.Label22.Text = "Consommation ECS (l/j) :"
        '
        'TypeLogement2
        '
        Me.TypeLogement2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TypeLogement2.FormattingEnabled = True
        Me.TypeLogement2.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5 et plus"})
        Me.TypeLogement2.Location = New System.Drawing.Point(154, 52)
        Me.TypeLogement2.Name = "TypeLogement2"
        Me.TypeLogement2.Size = New System.Drawing.Size(121, 23)
        Me.TypeLogement2.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(6, 55)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 15)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "Type d'appartement :"
        '
        'NbLogement2
        '
        Me.NbLogement2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NbLogement2.Location = New System.Drawing.Point(154, 20)
        Me.NbLogement2.Name = "NbLogement2"
        Me.NbLogement2.Size = New System.Drawing.Size(59, 23)
        Me.NbLogement2.TabIndex = 6
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(6, 23)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 15)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Nombre :"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Conso3_Icon)
        Me.GroupBox5.Controls.Add(Me.Help_Appartement3_Picto)
        Me.GroupBox5.Controls.Add(Me.Ballon3Icon)
        Me.GroupBox5.Controls.Add(Me.CaracAppoint3)
        Me.GroupBox5.Controls.Add(Me.LabelAppoint3)
        Me.GroupBox5.Controls.Add(Me.ConsoEntretien3)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.SurfaceEchangeur3)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.VolBallon3)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.ComboBallon3)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.ConsoRef3)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.TypeLogement3)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.NbLogement3)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox5.Location = New System.Drawing.Point(7, 387)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(325, 255)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Appartement catégorie 3"
        '
        'Conso3_Icon
        '
        Me.Conso3_Icon.Image = CType(resources.GetObject("Conso3_Icon.Image"), System.Drawing.Image)
        Me.Conso3_Icon.Location = New System.Drawing.Point(294, 85)
        Me.Conso3_Icon.Name = "Conso3_Icon"
        Me.Conso3_Icon.Size = New System.Drawing.Size(16, 16)
        Me.Conso3_Icon.TabIndex = 42
        Me.Conso3_Icon.TabStop = False
        '
        'CaracAppoint3
        '
        Me.CaracAppoint3.BackColor = System.Drawing.Color.White
        Me.CaracAppoint3.Location = New System.Drawing.Point(232, 223)
        Me.CaracAppoint3.Name = "CaracAppoint3"
        Me.CaracAppoint3.ReadOnly = True
        Me.CaracAppoint3.Size = New System.Drawing.Size(59, 23)
        Me.CaracAppoint3.TabIndex = 31
        '
        'LabelAppoint3
        '
        Me.LabelAppoint3.AutoSize = True
        Me.LabelAppoint3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAppoint3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAppoint3.Location = New System.Drawing.Point(3, 226)
        Me.LabelAppoint3.Name = "LabelAppoint3"
        Me.LabelAppoint3.Size = New System.Drawing.Size(223, 15)
        Me.LabelAppoint3.TabIndex = 30
        Me.LabelAppoint3.Text = "Puissance résistance élec appoint (W) :"
        '
        'ConsoEntretien3
        '
        Me.ConsoEntretien3.BackColor = System.Drawing.Color.White
        Me.ConsoEntretien3.Location = New System.Drawing.Point(232, 194)
        Me.ConsoEntretien3.Name = "ConsoEntretien3"
        Me.ConsoEntretien3.ReadOnly = True
        Me.ConsoEntretien3.Size = New System.Drawing.Size(59, 23)
        Me.ConsoEntretien3.TabIndex = 29
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(6, 197)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(220, 15)
        Me.Label34.TabIndex = 28
        Me.Label34.Text = "Constante refroidissement (kWh/24h) :"
        '
        'SurfaceEchangeur3
        '
        Me.SurfaceEchangeur3.BackColor = System.Drawing.Color.White
        Me.SurfaceEchangeur3.Location = New System.Drawing.Point(232, 165)
        Me.SurfaceEchangeur3.Name = "SurfaceEchangeur3"
        Me.SurfaceEchangeur3.ReadOnly = True
        Me.SurfaceEchangeur3.Size = New System.Drawing.Size(59, 23)
        Me.SurfaceEchangeur3.TabIndex = 27
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(6, 168)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(181, 15)
        Me.Label35.TabIndex = 26
        Me.Label35.Text = "Surface Echangeur Solaire (m²) :"
        '
        'VolBallon3
        '
        Me.VolBallon3.BackColor = System.Drawing.Color.White
        Me.VolBallon3.Location = New System.Drawing.Point(232, 136)
        Me.VolBallon3.Name = "VolBallon3"
        Me.VolBallon3.ReadOnly = True
        Me.VolBallon3.Size = New System.Drawing.Size(59, 23)
        Me.VolBallon3.TabIndex = 25
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(6, 139)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(93, 15)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "Volume (litres) :"
        '
        'ComboBallon3
        '
        Me.ComboBallon3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBallon3.DropDownWidth = 300
        Me.ComboBallon3.FormattingEnabled = True
        Me.ComboBallon3.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5"})
        Me.ComboBallon3.Location = New System.Drawing.Point(58, 107)
        Me.ComboBallon3.Name = "ComboBallon3"
        Me.ComboBallon3.Size = New System.Drawing.Size(233, 23)
        Me.ComboBallon3.TabIndex = 13
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(6, 110)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(49, 15)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "Ballon :"
        '
        'ConsoRef3
        '
        Me.ConsoRef3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ConsoRef3.Location = New System.Drawing.Point(154, 78)
        Me.ConsoRef3.Name = "ConsoRef3"
        Me.ConsoRef3.Size = New System.Drawing.Size(59, 23)
        Me.ConsoRef3.TabIndex = 12
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(6, 81)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(141, 15)
        Me.Label38.TabIndex = 20
        Me.Label38.Text = "Consommation ECS (l/j) :"
        '
        'TypeLogement3
        '
        Me.TypeLogement3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TypeLogement3.FormattingEnabled = True
        Me.TypeLogement3.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5 et plus"})
        Me.TypeLogement3.Location = New System.Drawing.Point(154, 49)
        Me.TypeLogement3.Name = "TypeLogement3"
        Me.TypeLogement3.Size = New System.Drawing.Size(121, 23)
        Me.TypeLogement3.TabIndex = 11
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(6, 52)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(120, 15)
        Me.Label39.TabIndex = 18
        Me.Label39.Text = "Type d'appartement :"
        '
        'NbLogement3
        '
        Me.NbLogement3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NbLogement3.Location = New System.Drawing.Point(154, 20)
        Me.NbLogement3.Name = "NbLogement3"
        Me.NbLogement3.Size = New System.Drawing.Size(59, 23)
        Me.NbLogement3.TabIndex = 10
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(6, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(56, 15)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "Nombre :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Conso1_Icon)
        Me.GroupBox2.Controls.Add(Me.Help_Appartement1_Picto)
        Me.GroupBox2.Controls.Add(Me.Ballon1Icon)
        Me.GroupBox2.Controls.Add(Me.CaracAppoint1)
        Me.GroupBox2.Controls.Add(Me.LabelAppoint1)
        Me.GroupBox2.Controls.Add(Me.ConsoEntretien1)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.SurfaceEchangeur1)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.VolBallon1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.ComboBallon1)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.ConsoRef1)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.TypeLogement1)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.NbLogement1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox2.Location = New System.Drawing.Point(7, 122)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(325, 255)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Appartement catégorie 1"
        '
        'Conso1_Icon
        '
        Me.Conso1_Icon.Image = CType(resources.GetObject("Conso1_Icon.Image"), System.Drawing.Image)
        Me.Conso1_Icon.Location = New System.Drawing.Point(294, 88)
        Me.Conso1_Icon.Name = "Conso1_Icon"
        Me.Conso1_Icon.Size = New System.Drawing.Size(16, 16)
        Me.Conso1_Icon.TabIndex = 41
        Me.Conso1_Icon.TabStop = False
        '
        'CaracAppoint1
        '
        Me.CaracAppoint1.BackColor = System.Drawing.Color.White
        Me.CaracAppoint1.Location = New System.Drawing.Point(232, 225)
        Me.CaracAppoint1.Name = "CaracAppoint1"
        Me.CaracAppoint1.ReadOnly = True
        Me.CaracAppoint1.Size = New System.Drawing.Size(59, 23)
        Me.CaracAppoint1.TabIndex = 31
        '
        'LabelAppoint1
        '
        Me.LabelAppoint1.AutoSize = True
        Me.LabelAppoint1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAppoint1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAppoint1.Location = New System.Drawing.Point(6, 229)
        Me.LabelAppoint1.Name = "LabelAppoint1"
        Me.LabelAppoint1.Size = New System.Drawing.Size(223, 15)
        Me.LabelAppoint1.TabIndex = 30
        Me.LabelAppoint1.Text = "Puissance résistance élec appoint (W) :"
        '
        'ConsoEntretien1
        '
        Me.ConsoEntretien1.BackColor = System.Drawing.Color.White
        Me.ConsoEntretien1.Location = New System.Drawing.Point(232, 196)
        Me.ConsoEntretien1.Name = "ConsoEntretien1"
        Me.ConsoEntretien1.ReadOnly = True
        Me.ConsoEntretien1.Size = New System.Drawing.Size(59, 23)
        Me.ConsoEntretien1.TabIndex = 29
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 200)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(220, 15)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Constante refroidissement (kWh/24h) :"
        '
        'SurfaceEchangeur1
        '
        Me.SurfaceEchangeur1.BackColor = System.Drawing.Color.White
        Me.SurfaceEchangeur1.Location = New System.Drawing.Point(232, 166)
        Me.SurfaceEchangeur1.Name = "SurfaceEchangeur1"
        Me.SurfaceEchangeur1.ReadOnly = True
        Me.SurfaceEchangeur1.Size = New System.Drawing.Size(59, 23)
        Me.SurfaceEchangeur1.TabIndex = 27
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(181, 15)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Surface Echangeur Solaire (m²) :"
        '
        'VolBallon1
        '
        Me.VolBallon1.BackColor = System.Drawing.Color.White
        Me.VolBallon1.Location = New System.Drawing.Point(232, 136)
        Me.VolBallon1.Name = "VolBallon1"
        Me.VolBallon1.ReadOnly = True
        Me.VolBallon1.Size = New System.Drawing.Size(59, 23)
        Me.VolBallon1.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(6, 142)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 15)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Volume (litres) :"
        '
        'ComboBallon1
        '
        Me.ComboBallon1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBallon1.DropDownWidth = 300
        Me.ComboBallon1.FormattingEnabled = True
        Me.ComboBallon1.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5"})
        Me.ComboBallon1.Location = New System.Drawing.Point(58, 107)
        Me.ComboBallon1.Name = "ComboBallon1"
        Me.ComboBallon1.Size = New System.Drawing.Size(233, 23)
        Me.ComboBallon1.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 111)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 15)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Ballon :"
        '
        'ConsoRef1
        '
        Me.ConsoRef1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ConsoRef1.Location = New System.Drawing.Point(154, 81)
        Me.ConsoRef1.Name = "ConsoRef1"
        Me.ConsoRef1.Size = New System.Drawing.Size(59, 23)
        Me.ConsoRef1.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(141, 15)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Consommation ECS (l/j) :"
        '
        'TypeLogement1
        '
        Me.TypeLogement1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TypeLogement1.FormattingEnabled = True
        Me.TypeLogement1.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5 et plus"})
        Me.TypeLogement1.Location = New System.Drawing.Point(154, 52)
        Me.TypeLogement1.Name = "TypeLogement1"
        Me.TypeLogement1.Size = New System.Drawing.Size(121, 23)
        Me.TypeLogement1.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(6, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 15)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Type d'appartement :"
        '
        'NbLogement1
        '
        Me.NbLogement1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NbLogement1.Location = New System.Drawing.Point(154, 20)
        Me.NbLogement1.Name = "NbLogement1"
        Me.NbLogement1.Size = New System.Drawing.Size(59, 23)
        Me.NbLogement1.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 15)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Nombre :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(6, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 15)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Nombre d'étages :"
        '
        'TabPage_InfoGéné
        '
        Me.TabPage_InfoGéné.BackColor = System.Drawing.Color.White
        Me.TabPage_InfoGéné.Controls.Add(Me.GroupBox1)
        Me.TabPage_InfoGéné.Controls.Add(Me.WebBrowser1)
        Me.TabPage_InfoGéné.Controls.Add(Me.PictureBox23)
        Me.TabPage_InfoGéné.Controls.Add(Me.GroupBox_DonnéesGéo)
        Me.TabPage_InfoGéné.Controls.Add(Me.GroupBox_InfoGéné)
        Me.TabPage_InfoGéné.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage_InfoGéné.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_InfoGéné.Name = "TabPage_InfoGéné"
        Me.TabPage_InfoGéné.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_InfoGéné.Size = New System.Drawing.Size(1252, 667)
        Me.TabPage_InfoGéné.TabIndex = 0
        Me.TabPage_InfoGéné.Text = "Informations générales"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.EtudeRealiseePar)
        Me.GroupBox1.Controls.Add(Me.DateTime)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.MaitreOuvrage)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 112)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Données Etudes"
        '
        'EtudeRealiseePar
        '
        Me.EtudeRealiseePar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EtudeRealiseePar.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtudeRealiseePar.Location = New System.Drawing.Point(124, 49)
        Me.EtudeRealiseePar.Name = "EtudeRealiseePar"
        Me.EtudeRealiseePar.Size = New System.Drawing.Size(200, 23)
        Me.EtudeRealiseePar.TabIndex = 6
        Me.EtudeRealiseePar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTime
        '
        Me.DateTime.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.Location = New System.Drawing.Point(124, 78)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.Size = New System.Drawing.Size(200, 23)
        Me.DateTime.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(7, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Etude réalisée par :"
        '
        'MaitreOuvrage
        '
        Me.MaitreOuvrage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaitreOuvrage.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaitreOuvrage.Location = New System.Drawing.Point(124, 21)
        Me.MaitreOuvrage.Name = "MaitreOuvrage"
        Me.MaitreOuvrage.Size = New System.Drawing.Size(200, 23)
        Me.MaitreOuvrage.TabIndex = 5
        Me.MaitreOuvrage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Maitre d'Ouvrage :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(7, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Date de l'étude :"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(380, 5)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(866, 635)
        Me.WebBrowser1.TabIndex = 9
        Me.WebBrowser1.Url = New System.Uri("http://www.energy-institute.example", System.UriKind.Absolute)
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(6, 440)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(368, 200)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 8
        Me.PictureBox23.TabStop = False
        '
        'GroupBox_DonnéesGéo
        '
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.GroupBox_DonneesClimatiques_Fichier)
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.RadioButton_DonneesClimatiques_Fichier)
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.RadioButton_DonneesClimatiques_Biblio)
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.StationMeteo)
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.Help_DonneesGeo_Picto)
        Me.GroupBox_DonnéesGéo.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_DonnéesGéo.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox_DonnéesGéo.Location = New System.Drawing.Point(6, 270)
        Me.GroupBox_DonnéesGéo.Name = "GroupBox_DonnéesGéo"
        Me.GroupBox_DonnéesGéo.Size = New System.Drawing.Size(368, 164)
        Me.GroupBox_DonnéesGéo.TabIndex = 0
        Me.GroupBox_DonnéesGéo.TabStop = False
        Me.GroupBox_DonnéesGéo.Text = "Données climatiques"
        '
        'GroupBox_DonneesClimatiques_Fichier
        '
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.LabelFichierMeteo_Irrad)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.LabelFichierMeteo_TempExt)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.LabelFichierMeteo_Lat)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label116)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label115)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label114)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label113)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label112)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label6)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label_NomFichierClimatique)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Button_SelectionnerFichierClimatique)
        Me.GroupBox_DonneesClimatiques_Fichier.Location = New System.Drawing.Point(30, 49)
        Me.GroupBox_DonneesClimatiques_Fichier.Name = "GroupBox_DonneesClimatiques_Fichier"
        Me.GroupBox_DonneesClimatiques_Fichier.Size = New System.Drawing.Size(332, 109)
        Me.GroupBox_DonneesClimatiques_Fichier.TabIndex = 12
        Me.GroupBox_DonneesClimatiques_Fichier.TabStop = False
        Me.GroupBox_DonneesClimatiques_Fichier.Text = "Fichier externe"
        Me.GroupBox_DonneesClimatiques_Fichier.Visible = False
        '
        'LabelFichierMeteo_Irrad
        '
        Me.LabelFichierMeteo_Irrad.AutoSize = True
        Me.LabelFichierMeteo_Irrad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFichierMeteo_Irrad.Location = New System.Drawing.Point(246, 85)
        Me.LabelFichierMeteo_Irrad.Name = "LabelFichierMeteo_Irrad"
        Me.LabelFichierMeteo_Irrad.Size = New System.Drawing.Size(0, 15)
        Me.LabelFichierMeteo_Irrad.TabIndex = 10
        '
        'LabelFichierMeteo_TempExt
        '
        Me.LabelFichierMeteo_TempExt.AutoSize = True
        Me.LabelFichierMeteo_TempExt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFichierMeteo_TempExt.Location = New System.Drawing.Point(245, 66)
        Me.LabelFichierMeteo_TempExt.Name = "LabelFichierMeteo_TempExt"
        Me.LabelFichierMeteo_TempExt.Size = New System.Drawing.Size(0, 15)
        Me.LabelFichierMeteo_TempExt.TabIndex = 9
        '
        'LabelFichierMeteo_Lat
        '
        Me.LabelFichierMeteo_Lat.AutoSize = True
        Me.LabelFichierMeteo_Lat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFichierMeteo_Lat.Location = New System.Drawing.Point(244, 46)
        Me.LabelFichierMeteo_Lat.Name = "LabelFichierMeteo_Lat"
        Me.LabelFichierMeteo_Lat.Size = New System.Drawing.Size(0, 15)
        Me.LabelFichierMeteo_Lat.TabIndex = 8
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(280, 85)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(51, 15)
        Me.Label116.TabIndex = 7
        Me.Label116.Text = "kWh/m²"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(280, 66)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(18, 15)
        Me.Label115.TabIndex = 6
        Me.Label115.Text = "°C"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(280, 46)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(11, 15)
        Me.Label114.TabIndex = 5
        Me.Label114.Text = "°"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(147, 86)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(99, 15)
        Me.Label113.TabIndex = 4
        Me.Label113.Text = "Irrad Glob Horiz:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(146, 66)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(78, 15)
        Me.Label112.TabIndex = 3
        Me.Label112.Text = "TempExtMoy:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(147, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 15)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Latitude:"
        '
        'Label_NomFichierClimatique
        '
        Me.Label_NomFichierClimatique.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_NomFichierClimatique.Location = New System.Drawing.Point(7, 15)
        Me.Label_NomFichierClimatique.Name = "Label_NomFichierClimatique"
        Me.Label_NomFichierClimatique.Size = New System.Drawing.Size(320, 30)
        Me.Label_NomFichierClimatique.TabIndex = 1
        '
        'Button_SelectionnerFichierClimatique
        '
        Me.Button_SelectionnerFichierClimatique.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_SelectionnerFichierClimatique.Location = New System.Drawing.Point(6, 48)
        Me.Button_SelectionnerFichierClimatique.Name = "Button_SelectionnerFichierClimatique"
        Me.Button_SelectionnerFichierClimatique.Size = New System.Drawing.Size(97, 50)
        Me.Button_SelectionnerFichierClimatique.TabIndex = 0
        Me.Button_SelectionnerFichierClimatique.Text = "Sélectionner un fichier"
        Me.Button_SelectionnerFichierClimatique.UseVisualStyleBackColor = True
        '
        'RadioButton_DonneesClimatiques_Fichier
        '
        Me.RadioButton_DonneesClimatiques_Fichier.AutoSize = True
        Me.RadioButton_DonneesClimatiques_Fichier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton_DonneesClimatiques_Fichier.Location = New System.Drawing.Point(10, 88)
        Me.RadioButton_DonneesClimatiques_Fichier.Name = "RadioButton_DonneesClimatiques_Fichier"
        Me.RadioButton_DonneesClimatiques_Fichier.Size = New System.Drawing.Size(112, 19)
        Me.RadioButton_DonneesClimatiques_Fichier.TabIndex = 11
        Me.RadioButton_DonneesClimatiques_Fichier.Text = "Fichier Externe :"
        Me.RadioButton_DonneesClimatiques_Fichier.UseVisualStyleBackColor = True
        '
        'RadioButton_DonneesClimatiques_Biblio
        '
        Me.RadioButton_DonneesClimatiques_Biblio.AutoSize = True
        Me.RadioButton_DonneesClimatiques_Biblio.Checked = True
        Me.RadioButton_DonneesClimatiques_Biblio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton_DonneesClimatiques_Biblio.Location = New System.Drawing.Point(9, 24)
        Me.RadioButton_DonneesClimatiques_Biblio.Name = "RadioButton_DonneesClimatiques_Biblio"
        Me.RadioButton_DonneesClimatiques_Biblio.Size = New System.Drawing.Size(101, 19)
        Me.RadioButton_DonneesClimatiques_Biblio.TabIndex = 10
        Me.RadioButton_DonneesClimatiques_Biblio.TabStop = True
        Me.RadioButton_DonneesClimatiques_Biblio.Text = "Bibliothèque :"
        Me.RadioButton_DonneesClimatiques_Biblio.UseVisualStyleBackColor = True
        '
        'GroupBox_InfoGéné
        '
        Me.GroupBox_InfoGéné.Controls.Add(Me.NomProjet)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Adresse2)
        Me.GroupBox_InfoGéné.Controls.Add(Me.RechercheWeb_picto)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label3)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Adresse1)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Ville)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label8)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label1)
        Me.GroupBox_InfoGéné.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_InfoGéné.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox_InfoGéné.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_InfoGéné.Name = "GroupBox_InfoGéné"
        Me.GroupBox_InfoGéné.Size = New System.Drawing.Size(368, 139)
        Me.GroupBox_InfoGéné.TabIndex = 0
        Me.GroupBox_InfoGéné.TabStop = False
        Me.GroupBox_InfoGéné.Text = "Informations générales sur le projet"
        '
        'NomProjet
        '
        Me.NomProjet.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NomProjet.Location = New System.Drawing.Point(124, 21)
        Me.NomProjet.Name = "NomProjet"
        Me.NomProjet.Size = New System.Drawing.Size(200, 23)
        Me.NomProjet.TabIndex = 1
        '
        'Adresse2
        '
        Me.Adresse2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Adresse2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse2.Location = New System.Drawing.Point(124, 78)
        Me.Adresse2.Name = "Adresse2"
        Me.Adresse2.Size = New System.Drawing.Size(200, 23)
        Me.Adresse2.TabIndex = 3
        Me.Adresse2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Adresse :"
        '
        'Adresse1
        '
        Me.Adresse1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Adresse1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse1.Location = New System.Drawing.Point(124, 49)
        Me.Adresse1.Name = "Adresse1"
        Me.Adresse1.Size = New System.Drawing.Size(200, 23)
        Me.Adresse1.TabIndex = 2
        Me.Adresse1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ville
        '
        Me.Ville.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Ville.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ville.Location = New System.Drawing.Point(124, 106)
        Me.Ville.Name = "Ville"
        Me.Ville.Size = New System.Drawing.Size(200, 23)
        Me.Ville.TabIndex = 4
        Me.Ville.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Ville :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 27)
        Me.Label1.Name = "Label1"
        '
    End Sub
End Class
