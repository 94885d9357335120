Partial Class Principal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        '
        'GroupBox17
        '
        Me.GroupBox17.TabIndex = 7
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Pertes Thermiques du Ballon"
        '
        'RadioPertes_Theo
        '
        Me.RadioPertes_Theo.AutoSize = True
        Me.RadioPertes_Theo.Location = New System.Drawing.Point(6, 119)
        Me.RadioPertes_Theo.Name = "RadioPertes_Theo"
        Me.RadioPertes_Theo.Size = New System.Drawing.Size(115, 18)
        Me.RadioPertes_Theo.TabIndex = 22
        Me.RadioPertes_Theo.Text = "Calcul théorique"
        Me.RadioPertes_Theo.UseVisualStyleBackColor = True
        '
        'RadioPertes_CR
        '
        Me.RadioPertes_CR.AutoSize = True
        Me.RadioPertes_CR.Location = New System.Drawing.Point(6, 75)
        Me.RadioPertes_CR.Name = "RadioPertes_CR"
        Me.RadioPertes_CR.Size = New System.Drawing.Size(191, 18)
        Me.RadioPertes_CR.TabIndex = 21
        Me.RadioPertes_CR.Text = "Constante de Refroidissement"
        Me.RadioPertes_CR.UseVisualStyleBackColor = True
        '
        'RadioPertes_CE
        '
        Me.RadioPertes_CE.AutoSize = True
        Me.RadioPertes_CE.Location = New System.Drawing.Point(6, 48)
        Me.RadioPertes_CE.Name = "RadioPertes_CE"
        Me.RadioPertes_CE.Size = New System.Drawing.Size(168, 18)
        Me.RadioPertes_CE.TabIndex = 20
        Me.RadioPertes_CE.Text = "Consommation d'Entretien"
        Me.RadioPertes_CE.UseVisualStyleBackColor = True
        '
        'RadioPertes_UA
        '
        Me.RadioPertes_UA.AutoSize = True
        Me.RadioPertes_UA.Checked = True
        Me.RadioPertes_UA.Location = New System.Drawing.Point(6, 21)
        Me.RadioPertes_UA.Name = "RadioPertes_UA"
        Me.RadioPertes_UA.Size = New System.Drawing.Size(100, 18)
        Me.RadioPertes_UA.TabIndex = 19
        Me.RadioPertes_UA.TabStop = True
        Me.RadioPertes_UA.Text = "Coefficient UA"
        Me.RadioPertes_UA.UseVisualStyleBackColor = True
        '
        'TextPertes_EpIso
        '
        Me.TextPertes_EpIso.BackColor = System.Drawing.Color.LightGray
        Me.TextPertes_EpIso.Enabled = False
        Me.TextPertes_EpIso.Location = New System.Drawing.Point(316, 130)
        Me.TextPertes_EpIso.Name = "TextPertes_EpIso"
        Me.TextPertes_EpIso.Size = New System.Drawing.Size(58, 22)
        Me.TextPertes_EpIso.TabIndex = 18
        '
        'TextPertes_LambdaIso
        '
        Me.TextPertes_LambdaIso.BackColor = System.Drawing.Color.LightGray
        Me.TextPertes_LambdaIso.Enabled = False
        Me.TextPertes_LambdaIso.Location = New System.Drawing.Point(316, 102)
        Me.TextPertes_LambdaIso.Name = "TextPertes_LambdaIso"
        Me.TextPertes_LambdaIso.Size = New System.Drawing.Size(58, 22)
        Me.TextPertes_LambdaIso.TabIndex = 17
        '
        'TextPertes_CR
        '
        Me.TextPertes_CR.BackColor = System.Drawing.Color.LightGray
        Me.TextPertes_CR.Enabled = False
        Me.TextPertes_CR.Location = New System.Drawing.Point(316, 74)
        Me.TextPertes_CR.Name = "TextPertes_CR"
        Me.TextPertes_CR.Size = New System.Drawing.Size(58, 22)
        Me.TextPertes_CR.TabIndex = 16
        '
        'TextPertes_CE
        '
        Me.TextPertes_CE.BackColor = System.Drawing.Color.LightGray
        Me.TextPertes_CE.Enabled = False
        Me.TextPertes_CE.Location = New System.Drawing.Point(316, 47)
        Me.TextPertes_CE.Name = "TextPertes_CE"
        Me.TextPertes_CE.Size = New System.Drawing.Size(58, 22)
        Me.TextPertes_CE.TabIndex = 15
        '
        'TextPertes_UA
        '
        Me.TextPertes_UA.Location = New System.Drawing.Point(316, 20)
        Me.TextPertes_UA.Name = "TextPertes_UA"
        Me.TextPertes_UA.Size = New System.Drawing.Size(58, 22)
        Me.TextPertes_UA.TabIndex = 14
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(148, 133)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(130, 14)
        Me.Label86.TabIndex = 8
        Me.Label86.Text = "Epaisseur Isolant (m) :"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(148, 105)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(167, 14)
        Me.Label87.TabIndex = 7
        Me.Label87.Text = "Conductivité isolant (W/m.K) :"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(206, 23)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(61, 14)
        Me.Label88.TabIndex = 4
        Me.Label88.Text = "UA (W/K) :"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(206, 77)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(97, 14)
        Me.Label89.TabIndex = 6
        Me.Label89.Text = "CR (Wh/l.K.jour) :"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(206, 50)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(84, 14)
        Me.Label90.TabIndex = 5
        Me.Label90.Text = "CE (kWh/24h) :"
        '
        'ComboBallon
        '
        Me.ComboBallon.FormattingEnabled = True
        Me.ComboBallon.Location = New System.Drawing.Point(15, 15)
        Me.ComboBallon.Name = "ComboBallon"
        Me.ComboBallon.Size = New System.Drawing.Size(321, 22)
        Me.ComboBallon.TabIndex = 8
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.Filter = "Fichier CESCI|*.cesci"
        '
        'dlgPrintPreview
        '
        Me.dlgPrintPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.dlgPrintPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.dlgPrintPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.dlgPrintPreview.Enabled = True
        Me.dlgPrintPreview.Icon = CType(resources.GetObject("dlgPrintPreview.Icon"), System.Drawing.Icon)
        Me.dlgPrintPreview.Name = "dlgPrintPreview"
        Me.dlgPrintPreview.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Location = New System.Drawing.Point(36, 419)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(260, 43)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Enregistre les modifications du ballon"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ErrorProvider
        '
        Me.ErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider.ContainerControl = Me
        '
        'OpenFileDialog_FichierClimatique
        '
        Me.OpenFileDialog_FichierClimatique.Filter = "Fichier MTO|*.mto|Autres Fichiers|*.*"
        Me.OpenFileDialog_FichierClimatique.Title = "Ouverture d'un fichier climatique"
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1264, 730)
        Me.Controls.Add(Me.InfoGene)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(1280, 768)
        Me.MinimumSize = New System.Drawing.Size(1278, 736)
        Me.Name = "Principal"
        Me.Text = "EVREDEX - Calcul des installations CESCI"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.RechercheWeb_picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_DonneesGeo_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ballon1Icon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ballon2Icon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ballon3Icon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ballon4Icon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Batiment_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_TempConsigne_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Appartement1_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Appartement2_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Appartement4_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Appartement3_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_CapteursSolaires_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Matlab_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Rapport_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Picto_Bilan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Picto_Environnement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Resultats.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TRNSYS_GroupBox.ResumeLayout(False)
        Me.Matlab_GroupBox.ResumeLayout(False)
        Me.Matlab_GroupBox.PerformLayout()
        Me.TableauResultats.ResumeLayout(False)
        Me.TableauResultats.PerformLayout()
        CType(Me.DataGridResultatsAnnuels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResultatsMensuels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.ChartCapteur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartECS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Config.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Conso4_Icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Conso2_Icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Conso3_Icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Conso1_Icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_InfoGéné.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_DonnéesGéo.ResumeLayout(False)
        Me.GroupBox_DonnéesGéo.PerformLayout()
        Me.GroupBox_DonneesClimatiques_Fichier.ResumeLayout(False)
        Me.GroupBox_DonneesClimatiques_Fichier.PerformLayout()
        Me.GroupBox_InfoGéné.ResumeLayout(False)
        Me.GroupBox_InfoGéné.PerformLayout()
        Me.InfoGene.ResumeLayout(False)
        Me.TabPage_Matériel.ResumeLayout(False)
        Me.TabBallons.ResumeLayout(False)
        Me.TabCapteurs.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.GraphRendementCapteur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabBallonStockage.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        CType(Me.ImageBallon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox_AppointPAC.ResumeLayout(False)
        Me.GroupBox_AppointPAC.PerformLayout()
        Me.GroupBox_AppointElec.ResumeLayout(False)
        Me.GroupBox_AppointElec.PerformLayout()
        Me.GroupBox_AppointHydrau.ResumeLayout(False)
        Me.GroupBox_AppointHydrau.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
