Partial Public Class forma_masa
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.linie_verticala_6.Location = New System.Drawing.Point(783, 63)
        Me.linie_verticala_6.Name = "linie_verticala_6"
        Me.linie_verticala_6.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_6.TabIndex = 1217
        Me.linie_verticala_6.Visible = False
        '
        'linie_verticala_3
        '
        Me.linie_verticala_3.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_3.Location = New System.Drawing.Point(717, 63)
        Me.linie_verticala_3.Name = "linie_verticala_3"
        Me.linie_verticala_3.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_3.TabIndex = 1218
        Me.linie_verticala_3.Visible = False
        '
        'linie_verticala_2
        '
        Me.linie_verticala_2.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_2.Location = New System.Drawing.Point(698, 63)
        Me.linie_verticala_2.Name = "linie_verticala_2"
        Me.linie_verticala_2.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_2.TabIndex = 1219
        Me.linie_verticala_2.Visible = False
        '
        'shape_masa
        '
        Me.shape_masa.BackColor = System.Drawing.Color.YellowGreen
        Me.shape_masa.Controls.Add(Me.label_site)
        Me.shape_masa.Controls.Add(Me.label_mesaj)
        Me.shape_masa.Controls.Add(Me.label_licitare_joc_8)
        Me.shape_masa.Controls.Add(Me.label_licitare_joc_7)
        Me.shape_masa.Controls.Add(Me.label_licitare_joc_6)
        Me.shape_masa.Controls.Add(Me.label_licitare_joc_5)
        Me.shape_masa.Controls.Add(Me.label_licitare_joc_4)
        Me.shape_masa.Controls.Add(Me.label_licitare_joc_3)
        Me.shape_masa.Controls.Add(Me.label_licitare_joc_2)
        Me.shape_masa.Controls.Add(Me.label_licitare_joc_1)
        Me.shape_masa.Controls.Add(Me.label_licitare_joc_0)
        Me.shape_masa.Controls.Add(Me.label_atu)
        Me.shape_masa.Controls.Add(Me.image_carti_atu)
        Me.shape_masa.Controls.Add(Me.carti_decartate_6)
        Me.shape_masa.Controls.Add(Me.carti_decartate_4)
        Me.shape_masa.Controls.Add(Me.carti_decartate_5)
        Me.shape_masa.Controls.Add(Me.carti_decartate_2)
        Me.shape_masa.Controls.Add(Me.carti_decartate_3)
        Me.shape_masa.Controls.Add(Me.carti_decartate_1)
        Me.shape_masa.Location = New System.Drawing.Point(93, 149)
        Me.shape_masa.Name = "shape_masa"
        Me.shape_masa.Size = New System.Drawing.Size(448, 316)
        Me.shape_masa.TabIndex = 1222
        Me.shape_masa.TabStop = False
        Me.shape_masa.Visible = False
        '
        'label_site
        '
        Me.label_site.BackColor = System.Drawing.Color.YellowGreen
        Me.label_site.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.label_site.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_site.ForeColor = System.Drawing.Color.Black
        Me.label_site.Location = New System.Drawing.Point(24, 293)
        Me.label_site.Name = "label_site"
        Me.label_site.Size = New System.Drawing.Size(400, 18)
        Me.label_site.TabIndex = 1184
        Me.label_site.Text = "www.portal.example"
        Me.label_site.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_site.Visible = False
        '
        'label_mesaj
        '
        Me.label_mesaj.BackColor = System.Drawing.Color.YellowGreen
        Me.label_mesaj.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_mesaj.Location = New System.Drawing.Point(9, 8)
        Me.label_mesaj.Name = "label_mesaj"
        Me.label_mesaj.Size = New System.Drawing.Size(430, 18)
        Me.label_mesaj.TabIndex = 1183
        Me.label_mesaj.Text = "Go to website to download latest version !"
        Me.label_mesaj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_mesaj.Visible = False
        '
        'label_licitare_joc_8
        '
        Me.label_licitare_joc_8.AutoSize = True
        Me.label_licitare_joc_8.BackColor = System.Drawing.Color.YellowGreen
        Me.label_licitare_joc_8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_joc_8.Location = New System.Drawing.Point(312, 248)
        Me.label_licitare_joc_8.Name = "label_licitare_joc_8"
        Me.label_licitare_joc_8.Size = New System.Drawing.Size(19, 18)
        Me.label_licitare_joc_8.TabIndex = 1182
        Me.label_licitare_joc_8.Text = "8"
        Me.label_licitare_joc_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.label_licitare_joc_8.Visible = False
        '
        'label_licitare_joc_7
        '
        Me.label_licitare_joc_7.AutoSize = True
        Me.label_licitare_joc_7.BackColor = System.Drawing.Color.YellowGreen
        Me.label_licitare_joc_7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_joc_7.Location = New System.Drawing.Point(287, 248)
        Me.label_licitare_joc_7.Name = "label_licitare_joc_7"
        Me.label_licitare_joc_7.Size = New System.Drawing.Size(19, 18)
        Me.label_licitare_joc_7.TabIndex = 1181
        Me.label_licitare_joc_7.Text = "7"
        Me.label_licitare_joc_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.label_licitare_joc_7.Visible = False
        '
        'label_licitare_joc_6
        '
        Me.label_licitare_joc_6.AutoSize = True
        Me.label_licitare_joc_6.BackColor = System.Drawing.Color.YellowGreen
        Me.label_licitare_joc_6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_joc_6.Location = New System.Drawing.Point(262, 248)
        Me.label_licitare_joc_6.Name = "label_licitare_joc_6"
        Me.label_licitare_joc_6.Size = New System.Drawing.Size(19, 18)
        Me.label_licitare_joc_6.TabIndex = 1180
        Me.label_licitare_joc_6.Text = "6"
        Me.label_licitare_joc_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.label_licitare_joc_6.Visible = False
        '
        'label_licitare_joc_5
        '
        Me.label_licitare_joc_5.AutoSize = True
        Me.label_licitare_joc_5.BackColor = System.Drawing.Color.YellowGreen
        Me.label_licitare_joc_5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_joc_5.Location = New System.Drawing.Point(237, 248)
        Me.label_licitare_joc_5.Name = "label_licitare_joc_5"
        Me.label_licitare_joc_5.Size = New System.Drawing.Size(19, 18)
        Me.label_licitare_joc_5.TabIndex = 1179
        Me.label_licitare_joc_5.Text = "5"
        Me.label_licitare_joc_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.label_licitare_joc_5.Visible = False
        '
        'label_licitare_joc_4
        '
        Me.label_licitare_joc_4.AutoSize = True
        Me.label_licitare_joc_4.BackColor = System.Drawing.Color.YellowGreen
        Me.label_licitare_joc_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_joc_4.Location = New System.Drawing.Point(212, 248)
        Me.label_licitare_joc_4.Name = "label_licitare_joc_4"
        Me.label_licitare_joc_4.Size = New System.Drawing.Size(19, 18)
        Me.label_licitare_joc_4.TabIndex = 1178
        Me.label_licitare_joc_4.Text = "4"
        Me.label_licitare_joc_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.label_licitare_joc_4.Visible = False
        '
        'label_licitare_joc_3
        '
        Me.label_licitare_joc_3.AutoSize = True
        Me.label_licitare_joc_3.BackColor = System.Drawing.Color.YellowGreen
        Me.label_licitare_joc_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_joc_3.Location = New System.Drawing.Point(187, 248)
        Me.label_licitare_joc_3.Name = "label_licitare_joc_3"
        Me.label_licitare_joc_3.Size = New System.Drawing.Size(19, 18)
        Me.label_licitare_joc_3.TabIndex = 1177
        Me.label_licitare_joc_3.Text = "3"
        Me.label_licitare_joc_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.label_licitare_joc_3.Visible = False
        '
        'label_licitare_joc_2
        '
        Me.label_licitare_joc_2.AutoSize = True
        Me.label_licitare_joc_2.BackColor = System.Drawing.Color.YellowGreen
        Me.label_licitare_joc_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_joc_2.Location = New System.Drawing.Point(162, 248)
        Me.label_licitare_joc_2.Name = "label_licitare_joc_2"
        Me.label_licitare_joc_2.Size = New System.Drawing.Size(19, 18)
        Me.label_licitare_joc_2.TabIndex = 1176
        Me.label_licitare_joc_2.Text = "2"
        Me.label_licitare_joc_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.label_licitare_joc_2.Visible = False
        '
        'label_licitare_joc_1
        '
        Me.label_licitare_joc_1.AutoSize = True
        Me.label_licitare_joc_1.BackColor = System.Drawing.Color.YellowGreen
        Me.label_licitare_joc_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_joc_1.Location = New System.Drawing.Point(137, 248)
        Me.label_licitare_joc_1.Name = "label_licitare_joc_1"
        Me.label_licitare_joc_1.Size = New System.Drawing.Size(19, 18)
        Me.label_licitare_joc_1.TabIndex = 1175
        Me.label_licitare_joc_1.Text = "1"
        Me.label_licitare_joc_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.label_licitare_joc_1.Visible = False
        '
        'label_licitare_joc_0
        '
        Me.label_licitare_joc_0.AutoSize = True
        Me.label_licitare_joc_0.BackColor = System.Drawing.Color.YellowGreen
        Me.label_licitare_joc_0.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_joc_0.Location = New System.Drawing.Point(112, 248)
        Me.label_licitare_joc_0.Name = "label_licitare_joc_0"
        Me.label_licitare_joc_0.Size = New System.Drawing.Size(19, 18)
        Me.label_licitare_joc_0.TabIndex = 1174
        Me.label_licitare_joc_0.Text = "0"
        Me.label_licitare_joc_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.label_licitare_joc_0.Visible = False
        '
        'label_atu
        '
        Me.label_atu.AutoSize = True
        Me.label_atu.BackColor = System.Drawing.Color.YellowGreen
        Me.label_atu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_atu.Location = New System.Drawing.Point(210, 94)
        Me.label_atu.Name = "label_atu"
        Me.label_atu.Size = New System.Drawing.Size(33, 15)
        Me.label_atu.TabIndex = 1173
        Me.label_atu.Text = "ATU"
        Me.label_atu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.label_atu.Visible = False
        '
        'image_carti_atu
        '
        Me.image_carti_atu.BackColor = System.Drawing.SystemColors.Control
        Me.image_carti_atu.Location = New System.Drawing.Point(186, 114)
        Me.image_carti_atu.Name = "image_carti_atu"
        Me.image_carti_atu.Size = New System.Drawing.Size(75, 100)
        Me.image_carti_atu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.image_carti_atu.TabIndex = 1172
        Me.image_carti_atu.TabStop = False
        Me.image_carti_atu.Visible = False
        '
        'carti_decartate_6
        '
        Me.carti_decartate_6.Location = New System.Drawing.Point(275, 190)
        Me.carti_decartate_6.Name = "carti_decartate_6"
        Me.carti_decartate_6.Size = New System.Drawing.Size(75, 100)
        Me.carti_decartate_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.carti_decartate_6.TabIndex = 1171
        Me.carti_decartate_6.TabStop = False
        Me.carti_decartate_6.Visible = False
        '
        'carti_decartate_4
        '
        Me.carti_decartate_4.Location = New System.Drawing.Point(275, 29)
        Me.carti_decartate_4.Name = "carti_decartate_4"
        Me.carti_decartate_4.Size = New System.Drawing.Size(75, 100)
        Me.carti_decartate_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.carti_decartate_4.TabIndex = 1170
        Me.carti_decartate_4.TabStop = False
        Me.carti_decartate_4.Visible = False
        '
        'carti_decartate_5
        '
        Me.carti_decartate_5.Location = New System.Drawing.Point(364, 114)
        Me.carti_decartate_5.Name = "carti_decartate_5"
        Me.carti_decartate_5.Size = New System.Drawing.Size(75, 100)
        Me.carti_decartate_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.carti_decartate_5.TabIndex = 1169
        Me.carti_decartate_5.TabStop = False
        Me.carti_decartate_5.Visible = False
        '
        'carti_decartate_2
        '
        Me.carti_decartate_2.Location = New System.Drawing.Point(9, 114)
        Me.carti_decartate_2.Name = "carti_decartate_2"
        Me.carti_decartate_2.Size = New System.Drawing.Size(75, 100)
        Me.carti_decartate_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.carti_decartate_2.TabIndex = 1168
        Me.carti_decartate_2.TabStop = False
        Me.carti_decartate_2.Visible = False
        '
        'carti_decartate_3
        '
        Me.carti_decartate_3.Location = New System.Drawing.Point(99, 29)
        Me.carti_decartate_3.Name = "carti_decartate_3"
        Me.carti_decartate_3.Size = New System.Drawing.Size(75, 100)
        Me.carti_decartate_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.carti_decartate_3.TabIndex = 1167
        Me.carti_decartate_3.TabStop = False
        Me.carti_decartate_3.Visible = False
        '
        'carti_decartate_1
        '
        Me.carti_decartate_1.Location = New System.Drawing.Point(99, 190)
        Me.carti_decartate_1.Name = "carti_decartate_1"
        Me.carti_decartate_1.Size = New System.Drawing.Size(75, 100)
        Me.carti_decartate_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.carti_decartate_1.TabIndex = 1166
        Me.carti_decartate_1.TabStop = False
        Me.carti_decartate_1.Visible = False
        '
        'forma_masa
        '
        Me.ClientSize = New System.Drawing.Size(642, 583)
        Me.Controls.Add(Me.shape_masa)
        Me.Controls.Add(Me.linie_verticala_2)
        Me.Controls.Add(Me.linie_verticala_3)
        Me.Controls.Add(Me.linie_verticala_6)
        Me.Controls.Add(Me.linie_verticala_5)
        Me.Controls.Add(Me.linie_verticala_8)
        Me.Controls.Add(Me.linie_verticala_9)
        Me.Controls.Add(Me.linie_verticala_12)
        Me.Controls.Add(Me.linie_verticala_11)
        Me.Controls.Add(Me.linie_verticala_15)
        Me.Controls.Add(Me.linie_verticala_14)
        Me.Controls.Add(Me.linie_verticala_18)
        Me.Controls.Add(Me.linie_verticala_17)
        Me.Controls.Add(Me.linie_verticala_0)
        Me.Controls.Add(Me.linie_verticala_1)
        Me.Controls.Add(Me.linie_verticala_4)
        Me.Controls.Add(Me.linie_verticala_7)
        Me.Controls.Add(Me.linie_verticala_10)
        Me.Controls.Add(Me.linie_verticala_13)
        Me.Controls.Add(Me.linie_verticala_19)
        Me.Controls.Add(Me.linie_verticala_16)
        Me.Controls.Add(Me.linie_orizontala_32)
        Me.Controls.Add(Me.linie_orizontala_0)
        Me.Controls.Add(Me.linie_orizontala_1)
        Me.Controls.Add(Me.linie_orizontala_2)
        Me.Controls.Add(Me.linie_orizontala_3)
        Me.Controls.Add(Me.linie_orizontala_4)
        Me.Controls.Add(Me.linie_orizontala_5)
        Me.Controls.Add(Me.linie_orizontala_6)
        Me.Controls.Add(Me.linie_orizontala_7)
        Me.Controls.Add(Me.linie_orizontala_8)
        Me.Controls.Add(Me.linie_orizontala_9)
        Me.Controls.Add(Me.linie_orizontala_10)
        Me.Controls.Add(Me.linie_orizontala_11)
        Me.Controls.Add(Me.linie_orizontala_12)
        Me.Controls.Add(Me.linie_orizontala_13)
        Me.Controls.Add(Me.linie_orizontala_14)
        Me.Controls.Add(Me.linie_orizontala_15)
        Me.Controls.Add(Me.linie_orizontala_16)
        Me.Controls.Add(Me.linie_orizontala_17)
        Me.Controls.Add(Me.linie_orizontala_18)
        Me.Controls.Add(Me.linie_orizontala_19)
        Me.Controls.Add(Me.linie_orizontala_20)
        Me.Controls.Add(Me.linie_orizontala_21)
        Me.Controls.Add(Me.linie_orizontala_22)
        Me.Controls.Add(Me.linie_orizontala_23)
        Me.Controls.Add(Me.linie_orizontala_24)
        Me.Controls.Add(Me.linie_orizontala_25)
        Me.Controls.Add(Me.linie_orizontala_26)
        Me.Controls.Add(Me.linie_orizontala_27)
        Me.Controls.Add(Me.linie_orizontala_28)
        Me.Controls.Add(Me.linie_orizontala_29)
        Me.Controls.Add(Me.linie_orizontala_30)
        Me.Controls.Add(Me.linie_orizontala_31)
        Me.Controls.Add(Me.label_legenda_4)
        Me.Controls.Add(Me.label_legenda_3)
        Me.Controls.Add(Me.label_legenda_2)
        Me.Controls.Add(Me.label_legenda_1)
        Me.Controls.Add(Me.label_tabel_jucator_6)
        Me.Controls.Add(Me.label_tabel_jucator_5)
        Me.Controls.Add(Me.label_tabel_jucator_4)
        Me.Controls.Add(Me.label_tabel_jucator_3)
        Me.Controls.Add(Me.label_tabel_jucator_2)
        Me.Controls.Add(Me.label_tabel_jucator_1)
        Me.Controls.Add(Me.label_scor_180)
        Me.Controls.Add(Me.label_facute_180)
        Me.Controls.Add(Me.label_licitare_180)
        Me.Controls.Add(Me.label_scor_179)
        Me.Controls.Add(Me.label_facute_179)
        Me.Controls.Add(Me.label_licitare_179)
        Me.Controls.Add(Me.label_scor_178)
        Me.Controls.Add(Me.label_facute_178)
        Me.Controls.Add(Me.label_licitare_178)
        Me.Controls.Add(Me.label_scor_177)
        Me.Controls.Add(Me.label_facute_177)
        Me.Controls.Add(Me.label_licitare_177)
        Me.Controls.Add(Me.label_scor_176)
        Me.Controls.Add(Me.label_facute_176)
        Me.Controls.Add(Me.label_licitare_176)
        Me.Controls.Add(Me.label_joc_30)
        Me.Controls.Add(Me.label_scor_175)
        Me.Controls.Add(Me.label_facute_175)
        Me.Controls.Add(Me.label_licitare_175)
        Me.Controls.Add(Me.label_scor_174)
        Me.Controls.Add(Me.label_facute_174)
        Me.Controls.Add(Me.label_licitare_174)
        Me.Controls.Add(Me.label_scor_173)
        Me.Controls.Add(Me.label_facute_173)
        Me.Controls.Add(Me.label_licitare_173)
        Me.Controls.Add(Me.label_scor_172)
        Me.Controls.Add(Me.label_facute_172)
        Me.Controls.Add(Me.label_licitare_172)
        Me.Controls.Add(Me.label_scor_171)
        Me.Controls.Add(Me.label_facute_171)
        Me.Controls.Add(Me.label_licitare_171)
        Me.Controls.Add(Me.label_scor_170)
        Me.Controls.Add(Me.label_facute_170)
        Me.Controls.Add(Me.label_licitare_170)
        Me.Controls.Add(Me.label_joc_29)
        Me.Controls.Add(Me.label_scor_169)
        Me.Controls.Add(Me.label_facute_169)
        Me.Controls.Add(Me.label_licitare_169)
        Me.Controls.Add(Me.label_scor_168)
        Me.Controls.Add(Me.label_facute_168)
        Me.Controls.Add(Me.label_licitare_168)
        Me.Controls.Add(Me.label_scor_167)
        Me.Controls.Add(Me.label_facute_167)
        Me.Controls.Add(Me.label_licitare_167)
        Me.Controls.Add(Me.label_scor_166)
        Me.Controls.Add(Me.label_facute_166)
        Me.Controls.Add(Me.label_licitare_166)
        Me.Controls.Add(Me.label_scor_165)
        Me.Controls.Add(Me.label_facute_165)
        Me.Controls.Add(Me.label_licitare_165)
        Me.Controls.Add(Me.label_scor_164)
        Me.Controls.Add(Me.label_facute_164)
        Me.Controls.Add(Me.label_licitare_164)
        Me.Controls.Add(Me.label_joc_28)
        Me.Controls.Add(Me.label_scor_163)
        Me.Controls.Add(Me.label_facute_163)
        Me.Controls.Add(Me.label_licitare_163)
        Me.Controls.Add(Me.label_scor_162)
        Me.Controls.Add(Me.label_facute_162)
        Me.Controls.Add(Me.label_licitare_162)
        Me.Controls.Add(Me.label_scor_161)
        Me.Controls.Add(Me.label_facute_161)
        Me.Controls.Add(Me.label_licitare_161)
        Me.Controls.Add(Me.label_scor_160)
        Me.Controls.Add(Me.label_facute_160)
        Me.Controls.Add(Me.label_licitare_160)
        Me.Controls.Add(Me.label_scor_159)
        Me.Controls.Add(Me.label_facute_159)
        Me.Controls.Add(Me.label_licitare_159)
        Me.Controls.Add(Me.label_scor_158)
        Me.Controls.Add(Me.label_facute_158)
        Me.Controls.Add(Me.label_licitare_158)
        Me.Controls.Add(Me.label_joc_27)
        Me.Controls.Add(Me.label_scor_157)
        Me.Controls.Add(Me.label_facute_157)
        Me.Controls.Add(Me.label_licitare_157)
        Me.Controls.Add(Me.label_scor_156)
        Me.Controls.Add(Me.label_facute_156)
        Me.Controls.Add(Me.label_licitare_156)
        Me.Controls.Add(Me.label_scor_155)
        Me.Controls.Add(Me.label_facute_155)
        Me.Controls.Add(Me.label_licitare_155)
        Me.Controls.Add(Me.label_scor_154)
        Me.Controls.Add(Me.label_facute_154)
        Me.Controls.Add(Me.label_licitare_154)
        Me.Controls.Add(Me.label_scor_153)
        Me.Controls.Add(Me.label_facute_153)
        Me.Controls.Add(Me.label_licitare_153)
        Me.Controls.Add(Me.label_scor_152)
        Me.Controls.Add(Me.label_facute_152)
        Me.Controls.Add(Me.label_licitare_152)
        Me.Controls.Add(Me.label_joc_26)
        Me.Controls.Add(Me.label_scor_151)
        Me.Controls.Add(Me.label_facute_151)
        Me.Controls.Add(Me.label_licitare_151)
        Me.Controls.Add(Me.label_scor_150)
        Me.Controls.Add(Me.label_facute_150)
        Me.Controls.Add(Me.label_licitare_150)
        Me.Controls.Add(Me.label_scor_149)
        Me.Controls.Add(Me.label_facute_149)
        Me.Controls.Add(Me.label_licitare_149)
        Me.Controls.Add(Me.label_scor_148)
        Me.Controls.Add(Me.label_facute_148)
        Me.Controls.Add(Me.label_licitare_148)
        Me.Controls.Add(Me.label_scor_147)
        Me.Controls.Add(Me.label_facute_147)
        Me.Controls.Add(Me.label_licitare_147)
        Me.Controls.Add(Me.label_scor_146)
        Me.Controls.Add(Me.label_facute_146)
        Me.Controls.Add(Me.label_licitare_146)
        Me.Controls.Add(Me.label_joc_25)
        Me.Controls.Add(Me.label_scor_145)
        Me.Controls.Add(Me.label_facute_145)
        Me.Controls.Add(Me.label_licitare_145)
        Me.Controls.Add(Me.label_scor_144)
        Me.Controls.Add(Me.label_facute_144)
        Me.Controls.Add(Me.label_licitare_144)
        Me.Controls.Add(Me.label_scor_143)
        Me.Controls.Add(Me.label_facute_143)
        Me.Controls.Add(Me.label_licitare_143)
        Me.Controls.Add(Me.label_scor_142)
        Me.Controls.Add(Me.label_facute_142)
        Me.Controls.Add(Me.label_licitare_142)
        Me.Controls.Add(Me.label_scor_141)
        Me.Controls.Add(Me.label_facute_141)
        Me.Controls.Add(Me.label_licitare_141)
        Me.Controls.Add(Me.label_scor_140)
        Me.Controls.Add(Me.label_facute_140)
        Me.Controls.Add(Me.label_licitare_140)
        Me.Controls.Add(Me.label_joc_24)
        Me.Controls.Add(Me.label_scor_139)
        Me.Controls.Add(Me.label_facute_139)
        Me.Controls.Add(Me.label_licitare_139)
        Me.Controls.Add(Me.label_scor_138)
        Me.Controls.Add(Me.label_facute_138)
        Me.Controls.Add(Me.label_licitare_138)
        Me.Controls.Add(Me.label_scor_137)
        Me.Controls.Add(Me.label_facute_137)
        Me.Controls.Add(Me.label_licitare_137)
        Me.Controls.Add(Me.label_scor_136)
        Me.Controls.Add(Me.label_facute_136)
        Me.Controls.Add(Me.label_licitare_136)
        Me.Controls.Add(Me.label_scor_135)
        Me.Controls.Add(Me.label_facute_135)
        Me.Controls.Add(Me.label_licitare_135)
        Me.Controls.Add(Me.label_scor_134)
        Me.Controls.Add(Me.label_facute_134)
        Me.Controls.Add(Me.label_licitare_134)
        Me.Controls.Add(Me.label_joc_23)
        Me.Controls.Add(Me.label_scor_133)
        Me.Controls.Add(Me.label_facute_133)
        Me.Controls.Add(Me.label_licitare_133)
        Me.Controls.Add(Me.label_scor_132)
        Me.Controls.Add(Me.label_facute_132)
        Me.Controls.Add(Me.label_licitare_132)
        Me.Controls.Add(Me.label_scor_131)
        Me.Controls.Add(Me.label_facute_131)
        Me.Controls.Add(Me.label_licitare_131)
        Me.Controls.Add(Me.label_scor_130)
        Me.Controls.Add(Me.label_facute_130)
        Me.Controls.Add(Me.label_licitare_130)
        Me.Controls.Add(Me.label_scor_129)
        Me.Controls.Add(Me.label_facute_129)
        Me.Controls.Add(Me.label_licitare_129)
        Me.Controls.Add(Me.label_scor_128)
        Me.Controls.Add(Me.label_facute_128)
        Me.Controls.Add(Me.label_licitare_128)
        Me.Controls.Add(Me.label_joc_22)
        Me.Controls.Add(Me.label_scor_127)
        Me.Controls.Add(Me.label_facute_127)
        Me.Controls.Add(Me.label_licitare_127)
        Me.Controls.Add(Me.label_scor_126)
        Me.Controls.Add(Me.label_facute_126)
        Me.Controls.Add(Me.label_licitare_126)
        Me.Controls.Add(Me.label_scor_125)
        Me.Controls.Add(Me.label_facute_125)
        Me.Controls.Add(Me.label_licitare_125)
        Me.Controls.Add(Me.label_scor_124)
        Me.Controls.Add(Me.label_facute_124)
        Me.Controls.Add(Me.label_licitare_124)
        Me.Controls.Add(Me.label_scor_123)
        Me.Controls.Add(Me.label_facute_123)
        Me.Controls.Add(Me.label_licitare_123)
        Me.Controls.Add(Me.label_scor_122)
        Me.Controls.Add(Me.label_facute_122)
        Me.Controls.Add(Me.label_licitare_122)
        Me.Controls.Add(Me.label_joc_21)
        Me.Controls.Add(Me.label_scor_121)
        Me.Controls.Add(Me.label_facute_121)
        Me.Controls.Add(Me.label_licitare_121)
        Me.Controls.Add(Me.label_scor_120)
        Me.Controls.Add(Me.label_facute_120)
        Me.Controls.Add(Me.label_licitare_120)
        Me.Controls.Add(Me.label_scor_119)
        Me.Controls.Add(Me.label_facute_119)
        Me.Controls.Add(Me.label_licitare_119)
        Me.Controls.Add(Me.label_scor_118)
        Me.Controls.Add(Me.label_facute_118)
        Me.Controls.Add(Me.label_licitare_118)
        Me.Controls.Add(Me.label_scor_117)
        Me.Controls.Add(Me.label_facute_117)
        Me.Controls.Add(Me.label_licitare_117)
        Me.Controls.Add(Me.label_scor_116)
        Me.Controls.Add(Me.label_facute_116)
        Me.Controls.Add(Me.label_licitare_116)
        Me.Controls.Add(Me.label_joc_20)
        Me.Controls.Add(Me.label_scor_115)
        Me.Controls.Add(Me.label_facute_115)
        Me.Controls.Add(Me.label_licitare_115)
        Me.Controls.Add(Me.label_scor_114)
        Me.Controls.Add(Me.label_facute_114)
        Me.Controls.Add(Me.label_licitare_114)
        Me.Controls.Add(Me.label_scor_113)
        Me.Controls.Add(Me.label_facute_113)
        Me.Controls.Add(Me.label_licitare_113)
        Me.Controls.Add(Me.label_scor_112)
        Me.Controls.Add(Me.label_facute_112)
        Me.Controls.Add(Me.label_licitare_112)
        Me.Controls.Add(Me.label_scor_111)
        Me.Controls.Add(Me.label_facute_111)
        Me.Controls.Add(Me.label_licitare_111)
        Me.Controls.Add(Me.label_scor_110)
        Me.Controls.Add(Me.label_facute_110)
        Me.Controls.Add(Me.label_licitare_110)
        Me.Controls.Add(Me.label_joc_19)
        Me.Controls.Add(Me.label_scor_109)
        Me.Controls.Add(Me.label_facute_109)
        Me.Controls.Add(Me.label_licitare_109)
        Me.Controls.Add(Me.label_scor_108)
        Me.Controls.Add(Me.label_facute_108)
        Me.Controls.Add(Me.label_licitare_108)
        Me.Controls.Add(Me.label_scor_107)
        Me.Controls.Add(Me.label_facute_107)
        Me.Controls.Add(Me.label_licitare_107)
        Me.Controls.Add(Me.label_scor_106)
        Me.Controls.Add(Me.label_facute_106)
        Me.Controls.Add(Me.label_licitare_106)
        Me.Controls.Add(Me.label_scor_105)
        Me.Controls.Add(Me.label_facute_105)
        Me.Controls.Add(Me.label_licitare_105)
        Me.Controls.Add(Me.label_scor_104)
        Me.Controls.Add(Me.label_facute_104)
        Me.Controls.Add(Me.label_licitare_104)
        Me.Controls.Add(Me.label_joc_18)
        Me.Controls.Add(Me.label_scor_103)
        Me.Controls.Add(Me.label_facute_103)
        Me.Controls.Add(Me.label_licitare_103)
        Me.Controls.Add(Me.label_scor_102)
        Me.Controls.Add(Me.label_facute_102)
        Me.Controls.Add(Me.label_licitare_102)
        Me.Controls.Add(Me.label_scor_101)
        Me.Controls.Add(Me.label_facute_101)
        Me.Controls.Add(Me.label_licitare_101)
        Me.Controls.Add(Me.label_scor_100)
        Me.Controls.Add(Me.label_facute_100)
        Me.Controls.Add(Me.label_licitare_100)
        Me.Controls.Add(Me.label_scor_99)
        Me.Controls.Add(Me.label_facute_99)
        Me.Controls.Add(Me.label_licitare_99)
        Me.Controls.Add(Me.label_scor_98)
        Me.Controls.Add(Me.label_facute_98)
        Me.Controls.Add(Me.label_licitare_98)
        Me.Controls.Add(Me.label_joc_17)
        Me.Controls.Add(Me.label_scor_97)
        Me.Controls.Add(Me.label_facute_97)
        Me.Controls.Add(Me.label_licitare_97)
        Me.Controls.Add(Me.label_scor_96)
        Me.Controls.Add(Me.label_facute_96)
        Me.Controls.Add(Me.label_licitare_96)
        Me.Controls.Add(Me.label_scor_95)
        Me.Controls.Add(Me.label_facute_95)
        Me.Controls.Add(Me.label_licitare_95)
        Me.Controls.Add(Me.label_scor_94)
        Me.Controls.Add(Me.label_facute_94)
        Me.Controls.Add(Me.label_licitare_94)
        Me.Controls.Add(Me.label_scor_93)
        Me.Controls.Add(Me.label_facute_93)
        Me.Controls.Add(Me.label_licitare_93)
        Me.Controls.Add(Me.label_scor_92)
        Me.Controls.Add(Me.label_facute_92)
        Me.Controls.Add(Me.label_licitare_92)
        Me.Controls.Add(Me.label_joc_16)
        Me.Controls.Add(Me.label_scor_91)
        Me.Controls.Add(Me.label_facute_91)
        Me.Controls.Add(Me.label_licitare_91)
        Me.Controls.Add(Me.label_scor_90)
        Me.Controls.Add(Me.label_facute_90)
        Me.Controls.Add(Me.label_licitare_90)
        Me.Controls.Add(Me.label_scor_89)
        Me.Controls.Add(Me.label_facute_89)
        Me.Controls.Add(Me.label_licitare_89)
        Me.Controls.Add(Me.label_scor_88)
        Me.Controls.Add(Me.label_facute_88)
        Me.Controls.Add(Me.label_licitare_88)
        Me.Controls.Add(Me.label_scor_87)
        Me.Controls.Add(Me.label_facute_87)
        Me.Controls.Add(Me.label_licitare_87)
        Me.Controls.Add(Me.label_scor_86)
        Me.Controls.Add(Me.label_facute_86)
        Me.Controls.Add(Me.label_licitare_86)
        Me.Controls.Add(Me.label_joc_15)
        Me.Controls.Add(Me.label_scor_85)
        Me.Controls.Add(Me.label_facute_85)
        Me.Controls.Add(Me.label_licitare_85)
        Me.Controls.Add(Me.label_scor_84)
        Me.Controls.Add(Me.label_facute_84)
        Me.Controls.Add(Me.label_licitare_84)
        Me.Controls.Add(Me.label_scor_83)
        Me.Controls.Add(Me.label_facute_83)
        Me.Controls.Add(Me.label_licitare_83)
        Me.Controls.Add(Me.label_scor_82)
        Me.Controls.Add(Me.label_facute_82)
        Me.Controls.Add(Me.label_licitare_82)
        Me.Controls.Add(Me.label_scor_81)
        Me.Controls.Add(Me.label_facute_81)
        Me.Controls.Add(Me.label_licitare_81)
        Me.Controls.Add(Me.label_scor_80)
        Me.Controls.Add(Me.label_facute_80)
        Me.Controls.Add(Me.label_licitare_80)
        Me.Controls.Add(Me.label_joc_14)
        Me.Controls.Add(Me.label_scor_79)
        Me.Controls.Add(Me.label_facute_79)
        Me.Controls.Add(Me.label_licitare_79)
        Me.Controls.Add(Me.label_scor_78)
        Me.Controls.Add(Me.label_facute_78)
        Me.Controls.Add(Me.label_licitare_78)
        Me.Controls.Add(Me.label_scor_77)
        Me.Controls.Add(Me.label_facute_77)
        Me.Controls.Add(Me.label_licitare_77)
        Me.Controls.Add(Me.label_scor_76)
        Me.Controls.Add(Me.label_facute_76)
        Me.Controls.Add(Me.label_licitare_76)
        Me.Controls.Add(Me.label_scor_75)
        Me.Controls.Add(Me.label_facute_75)
        Me.Controls.Add(Me.label_licitare_75)
        Me.Controls.Add(Me.label_scor_74)
        Me.Controls.Add(Me.label_facute_74)
        Me.Controls.Add(Me.label_licitare_74)
        Me.Controls.Add(Me.label_joc_13)
        Me.Controls.Add(Me.label_scor_73)
        Me.Controls.Add(Me.label_facute_73)
        Me.Controls.Add(Me.label_licitare_73)
        Me.Controls.Add(Me.label_scor_72)
        Me.Controls.Add(Me.label_facute_72)
        Me.Controls.Add(Me.label_licitare_72)
        Me.Controls.Add(Me.label_scor_71)
        Me.Controls.Add(Me.label_facute_71)
        Me.Controls.Add(Me.label_licitare_71)
        Me.Controls.Add(Me.label_scor_70)
        Me.Controls.Add(Me.label_facute_70)
        Me.Controls.Add(Me.label_licitare_70)
        Me.Controls.Add(Me.label_scor_69)
        Me.Controls.Add(Me.label_facute_69)
        Me.Controls.Add(Me.label_licitare_69)
        Me.Controls.Add(Me.label_scor_68)
        Me.Controls.Add(Me.label_facute_68)
        Me.Controls.Add(Me.label_licitare_68)
        Me.Controls.Add(Me.label_joc_12)
        Me.Controls.Add(Me.label_scor_67)
        Me.Controls.Add(Me.label_facute_67)
        Me.Controls.Add(Me.label_licitare_67)
        Me.Controls.Add(Me.label_scor_66)
        Me.Controls.Add(Me.label_facute_66)
        Me.Controls.Add(Me.label_licitare_66)
        Me.Controls.Add(Me.label_scor_65)
        Me.Controls.Add(Me.label_facute_65)
        Me.Controls.Add(Me.label_licitare_65)
        Me.Controls.Add(Me.label_scor_64)
        Me.Controls.Add(Me.label_facute_64)
        Me.Controls.Add(Me.label_licitare_64)
        Me.Controls.Add(Me.label_scor_63)
        Me.Controls.Add(Me.label_facute_63)
        Me.Controls.Add(Me.label_licitare_63)
        Me.Controls.Add(Me.label_scor_62)
        Me.Controls.Add(Me.label_facute_62)
        Me.Controls.Add(Me.label_licitare_62)
        Me.Controls.Add(Me.label_joc_11)
        Me.Controls.Add(Me.label_scor_61)
        Me.Controls.Add(Me.label_facute_61)
        Me.Controls.Add(Me.label_licitare_61)
        Me.Controls.Add(Me.label_scor_60)
        Me.Controls.Add(Me.label_facute_60)
        Me.Controls.Add(Me.label_licitare_60)
        Me.Controls.Add(Me.label_scor_59)
        Me.Controls.Add(Me.label_facute_59)
        Me.Controls.Add(Me.label_licitare_59)
        Me.Controls.Add(Me.label_scor_58)
        Me.Controls.Add(Me.label_facute_58)
        Me.Controls.Add(Me.label_licitare_58)
        Me.Controls.Add(Me.label_scor_57)
        Me.Controls.Add(Me.label_facute_57)
        Me.Controls.Add(Me.label_licitare_57)
        Me.Controls.Add(Me.label_scor_56)
        Me.Controls.Add(Me.label_facute_56)
        Me.Controls.Add(Me.label_licitare_56)
        Me.Controls.Add(Me.label_joc_10)
        Me.Controls.Add(Me.label_scor_55)
        Me.Controls.Add(Me.label_facute_55)
        Me.Controls.Add(Me.label_licitare_55)
        Me.Controls.Add(Me.label_scor_54)
        Me.Controls.Add(Me.label_facute_54)
        Me.Controls.Add(Me.label_licitare_54)
        Me.Controls.Add(Me.label_scor_53)
        Me.Controls.Add(Me.label_facute_53)
        Me.Controls.Add(Me.label_licitare_53)
        Me.Controls.Add(Me.label_scor_52)
        Me.Controls.Add(Me.label_facute_52)
        Me.Controls.Add(Me.label_licitare_52)
        Me.Controls.Add(Me.label_scor_51)
        Me.Controls.Add(Me.label_facute_51)
        Me.Controls.Add(Me.label_licitare_51)
        Me.Controls.Add(Me.label_scor_50)
        Me.Controls.Add(Me.label_facute_50)
        Me.Controls.Add(Me.label_licitare_50)
        Me.Controls.Add(Me.label_joc_9)
        Me.Controls.Add(Me.label_scor_49)
        Me.Controls.Add(Me.label_facute_49)
        Me.Controls.Add(Me.label_licitare_49)
        Me.Controls.Add(Me.label_scor_48)
        Me.Controls.Add(Me.label_facute_48)
        Me.Controls.Add(Me.label_licitare_48)
        Me.Controls.Add(Me.label_scor_47)
        Me.Controls.Add(Me.label_facute_47)
        Me.Controls.Add(Me.label_licitare_47)
        Me.Controls.Add(Me.label_scor_46)
        Me.Controls.Add(Me.label_facute_46)
        Me.Controls.Add(Me.label_licitare_46)
        Me.Controls.Add(Me.label_scor_45)
        Me.Controls.Add(Me.label_facute_45)
        Me.Controls.Add(Me.label_licitare_45)
        Me.Controls.Add(Me.label_scor_44)
        Me.Controls.Add(Me.label_facute_44)
        Me.Controls.Add(Me.label_licitare_44)
        Me.Controls.Add(Me.label_joc_8)
        Me.Controls.Add(Me.label_scor_43)
        Me.Controls.Add(Me.label_facute_43)
        Me.Controls.Add(Me.label_licitare_43)
        Me.Controls.Add(Me.label_cap_tabel_18)
        Me.Controls.Add(Me.label_cap_tabel_17)
        Me.Controls.Add(Me.label_cap_tabel_16)
        Me.Controls.Add(Me.label_cap_tabel_15)
        Me.Controls.Add(Me.label_cap_tabel_14)
        Me.Controls.Add(Me.label_cap_tabel_13)
        Me.Controls.Add(Me.label_cap_tabel_12)
        Me.Controls.Add(Me.label_cap_tabel_11)
        Me.Controls.Add(Me.label_cap_tabel_10)
        Me.Controls.Add(Me.label_cap_tabel_9)
        Me.Controls.Add(Me.label_cap_tabel_8)
        Me.Controls.Add(Me.label_cap_tabel_7)
        Me.Controls.Add(Me.label_cap_tabel_6)
        Me.Controls.Add(Me.label_cap_tabel_5)
        Me.Controls.Add(Me.label_cap_tabel_4)
        Me.Controls.Add(Me.label_cap_tabel_3)
        Me.Controls.Add(Me.label_cap_tabel_2)
        Me.Controls.Add(Me.label_cap_tabel_1)
        Me.Controls.Add(Me.label_scor_42)
        Me.Controls.Add(Me.label_facute_42)
        Me.Controls.Add(Me.label_licitare_42)
        Me.Controls.Add(Me.label_scor_41)
        Me.Controls.Add(Me.label_facute_41)
        Me.Controls.Add(Me.label_licitare_41)
        Me.Controls.Add(Me.label_scor_40)
        Me.Controls.Add(Me.label_facute_40)
        Me.Controls.Add(Me.label_licitare_40)
        Me.Controls.Add(Me.label_scor_39)
        Me.Controls.Add(Me.label_facute_39)
        Me.Controls.Add(Me.label_licitare_39)
        Me.Controls.Add(Me.label_scor_38)
        Me.Controls.Add(Me.label_facute_38)
        Me.Controls.Add(Me.label_licitare_38)
        Me.Controls.Add(Me.label_joc_7)
        Me.Controls.Add(Me.label_scor_37)
        Me.Controls.Add(Me.label_facute_37)
        Me.Controls.Add(Me.label_licitare_37)
        Me.Controls.Add(Me.label_scor_36)
        Me.Controls.Add(Me.label_facute_36)
        Me.Controls.Add(Me.label_licitare_36)
        Me.Controls.Add(Me.label_scor_35)
        Me.Controls.Add(Me.label_facute_35)
        Me.Controls.Add(Me.label_licitare_35)
        Me.Controls.Add(Me.label_scor_34)
        Me.Controls.Add(Me.label_facute_34)
        Me.Controls.Add(Me.label_licitare_34)
        Me.Controls.Add(Me.label_scor_33)
        Me.Controls.Add(Me.label_facute_33)
        Me.Controls.Add(Me.label_licitare_33)
        Me.Controls.Add(Me.label_scor_32)
        Me.Controls.Add(Me.label_facute_32)
        Me.Controls.Add(Me.label_licitare_32)
        Me.Controls.Add(Me.label_joc_6)
        Me.Controls.Add(Me.label_scor_31)
        Me.Controls.Add(Me.label_facute_31)
        Me.Controls.Add(Me.label_licitare_31)
        Me.Controls.Add(Me.label_scor_30)
        Me.Controls.Add(Me.label_facute_30)
        Me.Controls.Add(Me.label_licitare_30)
        Me.Controls.Add(Me.label_scor_29)
        Me.Controls.Add(Me.label_facute_29)
        Me.Controls.Add(Me.label_licitare_29)
        Me.Controls.Add(Me.label_scor_28)
        Me.Controls.Add(Me.label_facute_28)
        Me.Controls.Add(Me.label_licitare_28)
        Me.Controls.Add(Me.label_scor_27)
        Me.Controls.Add(Me.label_facute_27)
        Me.Controls.Add(Me.label_licitare_27)
        Me.Controls.Add(Me.label_scor_26)
        Me.Controls.Add(Me.label_facute_26)
        Me.Controls.Add(Me.label_licitare_26)
        Me.Controls.Add(Me.label_joc_5)
        Me.Controls.Add(Me.label_scor_25)
        Me.Controls.Add(Me.label_facute_25)
        Me.Controls.Add(Me.label_licitare_25)
        Me.Controls.Add(Me.label_scor_24)
        Me.Controls.Add(Me.label_facute_24)
        Me.Controls.Add(Me.label_licitare_24)
        Me.Controls.Add(Me.label_scor_23)
        Me.Controls.Add(Me.label_facute_23)
        Me.Controls.Add(Me.label_licitare_23)
        Me.Controls.Add(Me.label_scor_22)
        Me.Controls.Add(Me.label_facute_22)
        Me.Controls.Add(Me.label_licitare_22)
        Me.Controls.Add(Me.label_scor_21)
        Me.Controls.Add(Me.label_facute_21)
        Me.Controls.Add(Me.label_licitare_21)
        Me.Controls.Add(Me.label_scor_20)
    End Sub

End Class
