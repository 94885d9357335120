Partial Class Principal
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.TableauResultats.Controls.Add(Me.Label68)
        Me.TableauResultats.Controls.Add(Me.Label69)
        Me.TableauResultats.Controls.Add(Me.Label65)
        Me.TableauResultats.Controls.Add(Me.Label67)
        Me.TableauResultats.Controls.Add(Me.Label66)
        Me.TableauResultats.Controls.Add(Me.Label70)
        Me.TableauResultats.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableauResultats.ForeColor = System.Drawing.Color.SteelBlue
        Me.TableauResultats.Location = New System.Drawing.Point(6, 116)
        Me.TableauResultats.Name = "TableauResultats"
        Me.TableauResultats.Size = New System.Drawing.Size(834, 476)
        Me.TableauResultats.TabIndex = 11
        Me.TableauResultats.TabStop = False
        Me.TableauResultats.Text = "Bilan énergétique"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(716, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 65)
        Me.Label33.TabIndex = 56
        Me.Label33.Text = "Energie Solaire Utile [kWh]"
        '
        'DataGridResultatsAnnuels
        '
        Me.DataGridResultatsAnnuels.AllowUserToAddRows = False
        Me.DataGridResultatsAnnuels.AllowUserToDeleteRows = False
        Me.DataGridResultatsAnnuels.AllowUserToResizeColumns = False
        Me.DataGridResultatsAnnuels.AllowUserToResizeRows = False
        Me.DataGridResultatsAnnuels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridResultatsAnnuels.ColumnHeadersVisible = False
        Me.DataGridResultatsAnnuels.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Energie_Eco})
        Me.DataGridResultatsAnnuels.Location = New System.Drawing.Point(65, 434)
        Me.DataGridResultatsAnnuels.Name = "DataGridResultatsAnnuels"
        Me.DataGridResultatsAnnuels.ReadOnly = True
        Me.DataGridResultatsAnnuels.RowHeadersVisible = False
        Me.DataGridResultatsAnnuels.RowTemplate.ReadOnly = True
        Me.DataGridResultatsAnnuels.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResultatsAnnuels.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridResultatsAnnuels.Size = New System.Drawing.Size(759, 31)
        Me.DataGridResultatsAnnuels.TabIndex = 55
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn1.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Irradiation"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 108
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn2.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Capteur"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 108
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn3.HeaderText = "PertesTuyauteries"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Width = 108
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn4.HeaderText = "PertesStockages"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 108
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn5.HeaderText = "EnergieAppoint"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.Width = 108
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn6.HeaderText = "Energie ECS"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.Width = 108
        '
        'Energie_Eco
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black
        Me.Energie_Eco.DefaultCellStyle = DataGridViewCellStyle31
        Me.Energie_Eco.HeaderText = "EnergieSolaireUtile"
        Me.Energie_Eco.Name = "Energie_Eco"
        Me.Energie_Eco.ReadOnly = True
        Me.Energie_Eco.Width = 108
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(68, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 65)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "Irradiation sur plan capteurs [kWh/m²]"
        '
        'DataGridResultatsMensuels
        '
        Me.DataGridResultatsMensuels.AllowUserToAddRows = False
        Me.DataGridResultatsMensuels.AllowUserToDeleteRows = False
        Me.DataGridResultatsMensuels.AllowUserToResizeColumns = False
        Me.DataGridResultatsMensuels.AllowUserToResizeRows = False
        Me.DataGridResultatsMensuels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridResultatsMensuels.ColumnHeadersVisible = False
        Me.DataGridResultatsMensuels.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridResultatsMensuels.Location = New System.Drawing.Point(65, 86)
        Me.DataGridResultatsMensuels.Name = "DataGridResultatsMensuels"
        Me.DataGridResultatsMensuels.ReadOnly = True
        Me.DataGridResultatsMensuels.RowHeadersVisible = False
        Me.DataGridResultatsMensuels.RowTemplate.ReadOnly = True
        Me.DataGridResultatsMensuels.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResultatsMensuels.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridResultatsMensuels.Size = New System.Drawing.Size(759, 339)
        Me.DataGridResultatsMensuels.TabIndex = 17
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle32
        Me.Column1.FillWeight = 90.0!
        Me.Column1.HeaderText = "Irradiation"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 108
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.Black
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle33
        Me.Column2.FillWeight = 90.0!
        Me.Column2.HeaderText = "SolaireBallon"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.Width = 108
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.Black
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column3.HeaderText = "AppointBallon"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.Width = 108
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle35
        Me.Column4.HeaderText = "EnergieECS"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.Width = 108
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.Black
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column5.HeaderText = "Satisfaction"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.Width = 108
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.Color.Black
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle37
        Me.Column6.HeaderText = "CouvertureSolaire"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column6.Width = 108
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.Black
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle38
        Me.Column7.HeaderText = "EnergieSolaireUtile"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column7.Width = 108
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(6, 442)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(34, 14)
        Me.Label91.TabIndex = 51
        Me.Label91.Text = "Total"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(3, 403)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(62, 14)
        Me.Label92.TabIndex = 50
        Me.Label92.Text = "Décembre"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(3, 375)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(62, 14)
        Me.Label94.TabIndex = 47
        Me.Label94.Text = "Novembre"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(3, 347)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(49, 14)
        Me.Label96.TabIndex = 44
        Me.Label96.Text = "Octobre"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(3, 319)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(66, 14)
        Me.Label76.TabIndex = 41
        Me.Label76.Text = "Septembre"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(3, 291)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(32, 14)
        Me.Label78.TabIndex = 38
        Me.Label78.Text = "Aout"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(3, 263)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(41, 14)
        Me.Label80.TabIndex = 35
        Me.Label80.Text = "Juillet"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(3, 235)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(29, 14)
        Me.Label82.TabIndex = 32
        Me.Label82.Text = "Juin"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(392, 18)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(100, 62)
        Me.Label71.TabIndex = 30
        Me.Label71.Text = "Energie totale fournie à l'ECS [kWh]"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(3, 207)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(28, 14)
        Me.Label72.TabIndex = 29
        Me.Label72.Text = "Mai"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(284, 18)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(100, 65)
        Me.Label73.TabIndex = 27
        Me.Label73.Text = "Energie Appoint [kWh]"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(3, 179)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(31, 14)
        Me.Label74.TabIndex = 26
        Me.Label74.Text = "Avril"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(608, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(100, 62)
        Me.Label68.TabIndex = 24
        Me.Label68.Text = "Taux de couverture solaire [%]"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(3, 151)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(34, 14)
        Me.Label69.TabIndex = 23
        Me.Label69.Text = "Mars"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(500, 18)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(100, 71)
        Me.Label65.TabIndex = 21
        Me.Label65.Text = "Taux de satisfaction des besoins ECS [%]"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(3, 123)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(44, 14)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "Février"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(176, 18)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(102, 65)
        Me.Label66.TabIndex = 19
        Me.Label66.Text = "Energie solaire ballon [kWh]"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(3, 95)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(45, 14)
        Me.Label70.TabIndex = 14
        Me.Label70.Text = "Janvier"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label54)
        Me.GroupBox18.Controls.Add(Me.Label53)
        Me.GroupBox18.Controls.Add(Me.ChartCapteur)
        Me.GroupBox18.Controls.Add(Me.ChartECS)
        Me.GroupBox18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.GroupBox18.Location = New System.Drawing.Point(845, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(400, 651)
        Me.GroupBox18.TabIndex = 5
        Me.GroupBox18.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(76, 31)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(266, 15)
        Me.Label54.TabIndex = 18
        Me.Label54.Text = "Energie fournie par les capteurs solaires (kWh)"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(148, 341)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(172, 15)
        Me.Label53.TabIndex = 17
        Me.Label53.Text = "Taux de couverture solaire (%)"
        '
        'ChartCapteur
        '
        ChartArea1.Name = "ChartArea1"
        Me.ChartCapteur.ChartAreas.Add(ChartArea1)
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.ChartCapteur.Legends.Add(Legend1)
        Me.ChartCapteur.Location = New System.Drawing.Point(1, 51)
        Me.ChartCapteur.Name = "ChartCapteur"
        Series1.ChartArea = "ChartArea1"
        Series1.Color = System.Drawing.Color.DarkOrange
        Series1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.Legend = "Legend1"
        Series1.LegendText = "QCapteur"
        Series1.Name = "Series1"
        Series1.ShadowColor = System.Drawing.Color.Transparent
        Me.ChartCapteur.Series.Add(Series1)
        Me.ChartCapteur.Size = New System.Drawing.Size(397, 264)
        Me.ChartCapteur.TabIndex = 16
        Me.ChartCapteur.Text = "Chart7"
        '
        'ChartECS
        '
        ChartArea2.AxisY.Crossing = -1.7976931348623157E+308
        ChartArea2.AxisY.Maximum = 100.0R
        ChartArea2.AxisY.Minimum = 0.0R
        ChartArea2.Name = "ChartArea1"
        ChartArea2.Position.Auto = False
        ChartArea2.Position.Height = 94.0!
        ChartArea2.Position.Width = 94.0!
        ChartArea2.Position.X = 3.0!
        ChartArea2.Position.Y = 3.0!
        Me.ChartECS.ChartAreas.Add(ChartArea2)
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend2.Enabled = False
        Legend2.Name = "Legend1"
        Me.ChartECS.Legends.Add(Legend2)
        Me.ChartECS.Location = New System.Drawing.Point(1, 359)
        Me.ChartECS.Name = "ChartECS"
        Series2.ChartArea = "ChartArea1"
        Series2.Color = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Series2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series2.Legend = "Legend1"
        Series2.LegendText = "Réelle"
        Series2.Name = "Series1"
        Series2.ShadowColor = System.Drawing.Color.Transparent
        Me.ChartECS.Series.Add(Series2)
        Me.ChartECS.Size = New System.Drawing.Size(397, 264)
        Me.ChartECS.TabIndex = 0
        Me.ChartECS.Text = "Chart6"
        '
        'TabPage_Config
        '
        Me.TabPage_Config.BackColor = System.Drawing.Color.White
        Me.TabPage_Config.Controls.Add(Me.GroupBox7)
        Me.TabPage_Config.Controls.Add(Me.GroupBox22)
        Me.TabPage_Config.Controls.Add(Me.GroupBox6)
        Me.TabPage_Config.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage_Config.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_Config.Name = "TabPage_Config"
        Me.TabPage_Config.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Config.Size = New System.Drawing.Size(1252, 667)
        Me.TabPage_Config.TabIndex = 1
        Me.TabPage_Config.Text = "Définition de l'installation"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Help_CapteursSolaires_Picto)
        Me.GroupBox7.Controls.Add(Me.Azimuth)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.Slope)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.SEntreeTotale)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.ComboNomCapteur)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.NombreCapteur)
        Me.GroupBox7.Controls.Add(Me.Label48)
        Me.GroupBox7.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox7.Location = New System.Drawing.Point(690, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(556, 275)
        Me.GroupBox7.TabIndex = 33
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Capteurs Solaires"
        '
        'Azimuth
        '
        Me.Azimuth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Azimuth.Location = New System.Drawing.Point(458, 95)
        Me.Azimuth.Name = "Azimuth"
        Me.Azimuth.Size = New System.Drawing.Size(59, 23)
        Me.Azimuth.TabIndex = 38
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(281, 98)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(164, 15)
        Me.Label51.TabIndex = 37
        Me.Label51.Text = "Orientation des capteurs (°) :"
        '
        'Slope
        '
        Me.Slope.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Slope.Location = New System.Drawing.Point(184, 95)
        Me.Slope.Name = "Slope"
        Me.Slope.Size = New System.Drawing.Size(59, 23)
        Me.Slope.TabIndex = 36
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(7, 98)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(164, 15)
        Me.Label50.TabIndex = 35
        Me.Label50.Text = "Inclinaison des capteurs (°) :"
        '
        'SEntreeTotale
        '
        Me.SEntreeTotale.BackColor = System.Drawing.Color.White
        Me.SEntreeTotale.Location = New System.Drawing.Point(458, 60)
        Me.SEntreeTotale.Name = "SEntreeTotale"
        Me.SEntreeTotale.ReadOnly = True
        Me.SEntreeTotale.Size = New System.Drawing.Size(59, 23)
        Me.SEntreeTotale.TabIndex = 34
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(271, 63)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(181, 15)
        Me.Label46.TabIndex = 33
        Me.Label46.Text = "Surface totale de capteurs (m²) :"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.SEntreeUnitaire)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.a1)
        Me.GroupBox8.Controls.Add(Me.a2)
        Me.GroupBox8.Controls.Add(Me.Eta0)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Location = New System.Drawing.Point(54, 140)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(444, 131)
        Me.GroupBox8.TabIndex = 32
        Me.GroupBox8.TabStop = False
        '
        'SEntreeUnitaire
        '
        Me.SEntreeUnitaire.BackColor = System.Drawing.Color.White
        Me.SEntreeUnitaire.Location = New System.Drawing.Point(241, 102)
        Me.SEntreeUnitaire.Name = "SEntreeUnitaire"
        Me.SEntreeUnitaire.ReadOnly = True
        Me.SEntreeUnitaire.Size = New System.Drawing.Size(59, 23)
        Me.SEntreeUnitaire.TabIndex = 31
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(15, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(157, 15)
        Me.Label44.TabIndex = 24
        Me.Label44.Text = "Coefficient optique eta0 (-) :"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(15, 74)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(201, 15)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "Coefficient de pertes a2 (W/m².°C²) :"
        '
        'a1
        '
        Me.a1.BackColor = System.Drawing.Color.White
        Me.a1.Location = New System.Drawing.Point(241, 41)
        Me.a1.Name = "a1"
        Me.a1.ReadOnly = True
        Me.a1.Size = New System.Drawing.Size(59, 23)
        Me.a1.TabIndex = 27
        '
        'a2
        '
        Me.a2.BackColor = System.Drawing.Color.White
        Me.a2.Location = New System.Drawing.Point(241, 70)
        Me.a2.Name = "a2"
        Me.a2.ReadOnly = True
        Me.a2.Size = New System.Drawing.Size(59, 23)
        Me.a2.TabIndex = 29
        '
        'Eta0
        '
        Me.Eta0.BackColor = System.Drawing.Color.White
        Me.Eta0.Location = New System.Drawing.Point(241, 12)
        Me.Eta0.Name = "Eta0"
        Me.Eta0.ReadOnly = True
        Me.Eta0.Size = New System.Drawing.Size(59, 23)
        Me.Eta0.TabIndex = 25
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(15, 45)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(197, 15)
        Me.Label43.TabIndex = 26
        Me.Label43.Text = "Coefficient de pertes a1 (W/m².°C) :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(15, 106)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(164, 15)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "Surface Entrée Unitaire (m²) :"
        '
        'ComboNomCapteur
        '
        Me.ComboNomCapteur.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboNomCapteur.FormattingEnabled = True
        Me.ComboNomCapteur.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5"})
        Me.ComboNomCapteur.Location = New System.Drawing.Point(80, 22)
        Me.ComboNomCapteur.Name = "ComboNomCapteur"
        Me.ComboNomCapteur.Size = New System.Drawing.Size(451, 23)
        Me.ComboNomCapteur.TabIndex = 18
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(7, 25)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 15)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "Capteur :"
        '
        'NombreCapteur
        '
        Me.NombreCapteur.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NombreCapteur.Location = New System.Drawing.Point(184, 60)
        Me.NombreCapteur.Name = "NombreCapteur"
        Me.NombreCapteur.Size = New System.Drawing.Size(59, 23)
        Me.NombreCapteur.TabIndex = 19
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(55, 63)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(123, 15)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "Nombre de capteurs :"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.PictureBox25)
        Me.GroupBox22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox22.Location = New System.Drawing.Point(690, 287)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(556, 374)
        Me.GroupBox22.TabIndex = 17
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Schéma de principe de l'installation"
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(6, 23)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(544, 342)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 0
        Me.PictureBox25.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Help_Batiment_Picto)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.NbLog_PalierBox)
        Me.GroupBox6.Controls.Add(Me.ComboEnergieAppoint)
        Me.GroupBox6.Controls.Add(Me.Label101)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Controls.Add(Me.GroupBox3)
        Me.GroupBox6.Controls.Add(Me.GroupBox5)
        Me.GroupBox6.Controls.Add(Me.NbEtageBox)
        Me.GroupBox6.Controls.Add(Me.GroupBox2)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(678, 655)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Renseignements sur le bâtiment"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(6, 55)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(189, 15)
        Me.Label56.TabIndex = 37
        Me.Label56.Text = "Nombre de logements par palier :"
        '
        'ComboEnergieAppoint
        '
        Me.ComboEnergieAppoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboEnergieAppoint.DropDownWidth = 300
        Me.ComboEnergieAppoint.FormattingEnabled = True
        Me.ComboEnergieAppoint.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5"})
        Me.ComboEnergieAppoint.Location = New System.Drawing.Point(169, 83)
        Me.ComboEnergieAppoint.Name = "ComboEnergieAppoint"
        Me.ComboEnergieAppoint.Size = New System.Drawing.Size(235, 23)
        Me.ComboEnergieAppoint.TabIndex = 33
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(6, 86)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(162, 15)
        Me.Label101.TabIndex = 32
        Me.Label101.Text = "Nature de l'Energie Appoint :"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Help_TempConsigne_Picto)
        Me.GroupBox9.Controls.Add(Me.TConsAppoint)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.TconsECS)
        Me.GroupBox9.Controls.Add(Me.Label47)
        Me.GroupBox9.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox9.Location = New System.Drawing.Point(410, 24)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(262, 73)
        Me.GroupBox9.TabIndex = 35
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Température de consigne"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(9, 48)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(184, 15)
        Me.Label49.TabIndex = 20
        Me.Label49.Text = "Temp consigne de l'appoint (°C) :"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(9, 19)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(160, 15)
        Me.Label47.TabIndex = 18
        Me.Label47.Text = "Temp consigne de l'ECS (°C) :"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Conso4_Icon)
        Me.GroupBox4.Controls.Add(Me.Help_Appartement4_Picto)
        Me.GroupBox4.Controls.Add(Me.Ballon4Icon)
        Me.GroupBox4.Controls.Add(Me.CaracAppoint4)
        Me.GroupBox4.Controls.Add(Me.LabelAppoint4)
        Me.GroupBox4.Controls.Add(Me.ConsoEntretien4)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.SurfaceEchangeur4)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.VolBallon4)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.ComboBallon4)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.ConsoRef4)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.TypeLogement4)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.NbLogement4)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox4.Location = New System.Drawing.Point(347, 387)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(325, 255)
        Me.GroupBox4.TabIndex = 34
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Appartement catégorie 4"
        '
        'Conso4_Icon
        '
        Me.Conso4_Icon.Image = CType(resources.GetObject("Conso4_Icon.Image"), System.Drawing.Image)
        Me.Conso4_Icon.Location = New System.Drawing.Point(294, 85)
        Me.Conso4_Icon.Name = "Conso4_Icon"
        Me.Conso4_Icon.Size = New System.Drawing.Size(16, 16)
        Me.Conso4_Icon.TabIndex = 43
        Me.Conso4_Icon.TabStop = False
        '
        'CaracAppoint4
        '
        Me.CaracAppoint4.BackColor = System.Drawing.Color.White
        Me.CaracAppoint4.Location = New System.Drawing.Point(232, 223)
        Me.CaracAppoint4.Name = "CaracAppoint4"
        Me.CaracAppoint4.ReadOnly = True
        Me.CaracAppoint4.Size = New System.Drawing.Size(59, 23)
        Me.CaracAppoint4.TabIndex = 31
        '
        'LabelAppoint4
        '
        Me.LabelAppoint4.AutoSize = True
        Me.LabelAppoint4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAppoint4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAppoint4.Location = New System.Drawing.Point(6, 226)
        Me.LabelAppoint4.Name = "LabelAppoint4"
        Me.LabelAppoint4.Size = New System.Drawing.Size(223, 15)
        Me.LabelAppoint4.TabIndex = 30
        Me.LabelAppoint4.Text = "Puissance résistance élec appoint (W) :"
        '
        'ConsoEntretien4
        '
        Me.ConsoEntretien4.BackColor = System.Drawing.Color.White
        Me.ConsoEntretien4.Location = New System.Drawing.Point(232, 194)
        Me.ConsoEntretien4.Name = "ConsoEntretien4"
        Me.ConsoEntretien4.ReadOnly = True
        Me.ConsoEntretien4.Size = New System.Drawing.Size(59, 23)
        Me.ConsoEntretien4.TabIndex = 29
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(6, 197)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(220, 15)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "Constante refroidissement (kWh/24h) :"
        '
        'SurfaceEchangeur4
        '
        Me.SurfaceEchangeur4.BackColor = System.Drawing.Color.White
        Me.SurfaceEchangeur4.Location = New System.Drawing.Point(232, 165)
        Me.SurfaceEchangeur4.Name = "SurfaceEchangeur4"
        Me.SurfaceEchangeur4.ReadOnly = True
        Me.SurfaceEchangeur4.Size = New System.Drawing.Size(59, 23)
        Me.SurfaceEchangeur4.TabIndex = 27
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(6, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(181, 15)
        Me.Label27.TabIndex = 26
        Me.Label27.Text = "Surface Echangeur Solaire (m²) :"
        '
        'VolBallon4
        '
        Me.VolBallon4.BackColor = System.Drawing.Color.White
        Me.VolBallon4.Location = New System.Drawing.Point(232, 136)
        Me.VolBallon4.Name = "VolBallon4"
        Me.VolBallon4.ReadOnly = True
        Me.VolBallon4.Size = New System.Drawing.Size(59, 23)
        Me.VolBallon4.TabIndex = 25
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(6, 139)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(93, 15)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "Volume (litres) :"
        '
        'ComboBallon4
        '
        Me.ComboBallon4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBallon4.DropDownWidth = 300
        Me.ComboBallon4.FormattingEnabled = True
        Me.ComboBallon4.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5"})
        Me.ComboBallon4.Location = New System.Drawing.Point(58, 107)
        Me.ComboBallon4.Name = "ComboBallon4"
        Me.ComboBallon4.Size = New System.Drawing.Size(233, 23)
        Me.ComboBallon4.TabIndex = 17
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(6, 110)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(49, 15)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Ballon :"
        '
        'ConsoRef4
        '
        Me.ConsoRef4.BackColor = System.Drawing.Color.WhiteSmoke

    End Sub

End Class
