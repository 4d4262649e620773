Partial Class forma_masa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'label_facute_179
        '
        Me.label_facute_179.Text = "0"
        Me.label_facute_179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_179.Visible = False
        '
        'label_licitare_179
        '
        Me.label_licitare_179.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_179.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_179.Location = New System.Drawing.Point(960, 517)
        Me.label_licitare_179.Name = "label_licitare_179"
        Me.label_licitare_179.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_179.TabIndex = 1134
        Me.label_licitare_179.Text = "0"
        Me.label_licitare_179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_179.Visible = False
        '
        'label_scor_178
        '
        Me.label_scor_178.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_178.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_178.Location = New System.Drawing.Point(928, 517)
        Me.label_scor_178.Name = "label_scor_178"
        Me.label_scor_178.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_178.TabIndex = 1133
        Me.label_scor_178.Text = "xxx"
        Me.label_scor_178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_178.Visible = False
        '
        'label_facute_178
        '
        Me.label_facute_178.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_178.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_178.Location = New System.Drawing.Point(909, 517)
        Me.label_facute_178.Name = "label_facute_178"
        Me.label_facute_178.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_178.TabIndex = 1132
        Me.label_facute_178.Text = "0"
        Me.label_facute_178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_178.Visible = False
        '
        'label_licitare_178
        '
        Me.label_licitare_178.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_178.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_178.Location = New System.Drawing.Point(890, 517)
        Me.label_licitare_178.Name = "label_licitare_178"
        Me.label_licitare_178.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_178.TabIndex = 1131
        Me.label_licitare_178.Text = "0"
        Me.label_licitare_178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_178.Visible = False
        '
        'label_scor_177
        '
        Me.label_scor_177.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_177.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_177.Location = New System.Drawing.Point(858, 517)
        Me.label_scor_177.Name = "label_scor_177"
        Me.label_scor_177.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_177.TabIndex = 1130
        Me.label_scor_177.Text = "xxx"
        Me.label_scor_177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_177.Visible = False
        '
        'label_facute_177
        '
        Me.label_facute_177.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_177.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_177.Location = New System.Drawing.Point(839, 517)
        Me.label_facute_177.Name = "label_facute_177"
        Me.label_facute_177.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_177.TabIndex = 1129
        Me.label_facute_177.Text = "0"
        Me.label_facute_177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_177.Visible = False
        '
        'label_licitare_177
        '
        Me.label_licitare_177.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_177.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_177.Location = New System.Drawing.Point(820, 517)
        Me.label_licitare_177.Name = "label_licitare_177"
        Me.label_licitare_177.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_177.TabIndex = 1128
        Me.label_licitare_177.Text = "0"
        Me.label_licitare_177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_177.Visible = False
        '
        'label_scor_176
        '
        Me.label_scor_176.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_176.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_176.Location = New System.Drawing.Point(788, 517)
        Me.label_scor_176.Name = "label_scor_176"
        Me.label_scor_176.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_176.TabIndex = 1127
        Me.label_scor_176.Text = "xxx"
        Me.label_scor_176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_176.Visible = False
        '
        'label_facute_176
        '
        Me.label_facute_176.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_176.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_176.Location = New System.Drawing.Point(769, 517)
        Me.label_facute_176.Name = "label_facute_176"
        Me.label_facute_176.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_176.TabIndex = 1126
        Me.label_facute_176.Text = "0"
        Me.label_facute_176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_176.Visible = False
        '
        'label_licitare_176
        '
        Me.label_licitare_176.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_176.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_176.Location = New System.Drawing.Point(750, 517)
        Me.label_licitare_176.Name = "label_licitare_176"
        Me.label_licitare_176.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_176.TabIndex = 1125
        Me.label_licitare_176.Text = "0"
        Me.label_licitare_176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_176.Visible = False
        '
        'label_joc_30
        '
        Me.label_joc_30.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_30.Location = New System.Drawing.Point(664, 517)
        Me.label_joc_30.Name = "label_joc_30"
        Me.label_joc_30.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_30.TabIndex = 1124
        Me.label_joc_30.Text = "1"
        Me.label_joc_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_30.Visible = False
        '
        'label_scor_175
        '
        Me.label_scor_175.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_175.Location = New System.Drawing.Point(721, 517)
        Me.label_scor_175.Name = "label_scor_175"
        Me.label_scor_175.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_175.TabIndex = 1123
        Me.label_scor_175.Text = "xxx"
        Me.label_scor_175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_175.Visible = False
        '
        'label_facute_175
        '
        Me.label_facute_175.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_175.Location = New System.Drawing.Point(702, 517)
        Me.label_facute_175.Name = "label_facute_175"
        Me.label_facute_175.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_175.TabIndex = 1122
        Me.label_facute_175.Text = "0"
        Me.label_facute_175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_175.Visible = False
        '
        'label_licitare_175
        '
        Me.label_licitare_175.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_175.Location = New System.Drawing.Point(683, 517)
        Me.label_licitare_175.Name = "label_licitare_175"
        Me.label_licitare_175.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_175.TabIndex = 1121
        Me.label_licitare_175.Text = "0"
        Me.label_licitare_175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_175.Visible = False
        '
        'label_scor_174
        '
        Me.label_scor_174.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_174.Location = New System.Drawing.Point(1067, 502)
        Me.label_scor_174.Name = "label_scor_174"
        Me.label_scor_174.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_174.TabIndex = 1120
        Me.label_scor_174.Text = "xxx"
        Me.label_scor_174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_174.Visible = False
        '
        'label_facute_174
        '
        Me.label_facute_174.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_174.Location = New System.Drawing.Point(1048, 502)
        Me.label_facute_174.Name = "label_facute_174"
        Me.label_facute_174.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_174.TabIndex = 1119
        Me.label_facute_174.Text = "0"
        Me.label_facute_174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_174.Visible = False
        '
        'label_licitare_174
        '
        Me.label_licitare_174.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_174.Location = New System.Drawing.Point(1029, 502)
        Me.label_licitare_174.Name = "label_licitare_174"
        Me.label_licitare_174.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_174.TabIndex = 1118
        Me.label_licitare_174.Text = "0"
        Me.label_licitare_174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_174.Visible = False
        '
        'label_scor_173
        '
        Me.label_scor_173.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_173.Location = New System.Drawing.Point(998, 502)
        Me.label_scor_173.Name = "label_scor_173"
        Me.label_scor_173.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_173.TabIndex = 1117
        Me.label_scor_173.Text = "xxx"
        Me.label_scor_173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_173.Visible = False
        '
        'label_facute_173
        '
        Me.label_facute_173.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_173.Location = New System.Drawing.Point(979, 502)
        Me.label_facute_173.Name = "label_facute_173"
        Me.label_facute_173.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_173.TabIndex = 1116
        Me.label_facute_173.Text = "0"
        Me.label_facute_173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_173.Visible = False
        '
        'label_licitare_173
        '
        Me.label_licitare_173.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_173.Location = New System.Drawing.Point(960, 502)
        Me.label_licitare_173.Name = "label_licitare_173"
        Me.label_licitare_173.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_173.TabIndex = 1115
        Me.label_licitare_173.Text = "0"
        Me.label_licitare_173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_173.Visible = False
        '
        'label_scor_172
        '
        Me.label_scor_172.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_172.Location = New System.Drawing.Point(928, 502)
        Me.label_scor_172.Name = "label_scor_172"
        Me.label_scor_172.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_172.TabIndex = 1114
        Me.label_scor_172.Text = "xxx"
        Me.label_scor_172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_172.Visible = False
        '
        'label_facute_172
        '
        Me.label_facute_172.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_172.Location = New System.Drawing.Point(909, 502)
        Me.label_facute_172.Name = "label_facute_172"
        Me.label_facute_172.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_172.TabIndex = 1113
        Me.label_facute_172.Text = "0"
        Me.label_facute_172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_172.Visible = False
        '
        'label_licitare_172
        '
        Me.label_licitare_172.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_172.Location = New System.Drawing.Point(890, 502)
        Me.label_licitare_172.Name = "label_licitare_172"
        Me.label_licitare_172.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_172.TabIndex = 1112
        Me.label_licitare_172.Text = "0"
        Me.label_licitare_172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_172.Visible = False
        '
        'label_scor_171
        '
        Me.label_scor_171.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_171.Location = New System.Drawing.Point(858, 502)
        Me.label_scor_171.Name = "label_scor_171"
        Me.label_scor_171.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_171.TabIndex = 1111
        Me.label_scor_171.Text = "xxx"
        Me.label_scor_171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_171.Visible = False
        '
        'label_facute_171
        '
        Me.label_facute_171.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_171.Location = New System.Drawing.Point(839, 502)
        Me.label_facute_171.Name = "label_facute_171"
        Me.label_facute_171.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_171.TabIndex = 1110
        Me.label_facute_171.Text = "0"
        Me.label_facute_171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_171.Visible = False
        '
        'label_licitare_171
        '
        Me.label_licitare_171.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_171.Location = New System.Drawing.Point(820, 502)
        Me.label_licitare_171.Name = "label_licitare_171"
        Me.label_licitare_171.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_171.TabIndex = 1109
        Me.label_licitare_171.Text = "0"
        Me.label_licitare_171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_171.Visible = False
        '
        'label_scor_170
        '
        Me.label_scor_170.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_170.Location = New System.Drawing.Point(788, 502)
        Me.label_scor_170.Name = "label_scor_170"
        Me.label_scor_170.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_170.TabIndex = 1108
        Me.label_scor_170.Text = "xxx"
        Me.label_scor_170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_170.Visible = False
        '
        'label_facute_170
        '
        Me.label_facute_170.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_170.Location = New System.Drawing.Point(769, 502)
        Me.label_facute_170.Name = "label_facute_170"
        Me.label_facute_170.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_170.TabIndex = 1107
        Me.label_facute_170.Text = "0"
        Me.label_facute_170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_170.Visible = False
        '
        'label_licitare_170
        '
        Me.label_licitare_170.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_170.Location = New System.Drawing.Point(750, 502)
        Me.label_licitare_170.Name = "label_licitare_170"
        Me.label_licitare_170.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_170.TabIndex = 1106
        Me.label_licitare_170.Text = "0"
        Me.label_licitare_170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_170.Visible = False
        '
        'label_joc_29
        '
        Me.label_joc_29.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_29.Location = New System.Drawing.Point(664, 502)
        Me.label_joc_29.Name = "label_joc_29"
        Me.label_joc_29.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_29.TabIndex = 1105
        Me.label_joc_29.Text = "1"
        Me.label_joc_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_29.Visible = False
        '
        'label_scor_169
        '
        Me.label_scor_169.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_169.Location = New System.Drawing.Point(721, 502)
        Me.label_scor_169.Name = "label_scor_169"
        Me.label_scor_169.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_169.TabIndex = 1104
        Me.label_scor_169.Text = "xxx"
        Me.label_scor_169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_169.Visible = False
        '
        'label_facute_169
        '
        Me.label_facute_169.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_169.Location = New System.Drawing.Point(702, 502)
        Me.label_facute_169.Name = "label_facute_169"
        Me.label_facute_169.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_169.TabIndex = 1103
        Me.label_facute_169.Text = "0"
        Me.label_facute_169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_169.Visible = False
        '
        'label_licitare_169
        '
        Me.label_licitare_169.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_169.Location = New System.Drawing.Point(683, 502)
        Me.label_licitare_169.Name = "label_licitare_169"
        Me.label_licitare_169.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_169.TabIndex = 1102
        Me.label_licitare_169.Text = "0"
        Me.label_licitare_169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_169.Visible = False
        '
        'label_tabel_jucator_1
        '
        Me.label_tabel_jucator_1.BackColor = System.Drawing.Color.Transparent
        Me.label_tabel_jucator_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_tabel_jucator_1.Location = New System.Drawing.Point(685, 48)
        Me.label_tabel_jucator_1.Name = "label_tabel_jucator_1"
        Me.label_tabel_jucator_1.Size = New System.Drawing.Size(56, 12)
        Me.label_tabel_jucator_1.TabIndex = 1141
        Me.label_tabel_jucator_1.Text = "HUMAN"
        Me.label_tabel_jucator_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_tabel_jucator_1.Visible = False
        '
        'label_tabel_jucator_2
        '
        Me.label_tabel_jucator_2.BackColor = System.Drawing.Color.Transparent
        Me.label_tabel_jucator_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_tabel_jucator_2.Location = New System.Drawing.Point(752, 48)
        Me.label_tabel_jucator_2.Name = "label_tabel_jucator_2"
        Me.label_tabel_jucator_2.Size = New System.Drawing.Size(57, 12)
        Me.label_tabel_jucator_2.TabIndex = 1142
        Me.label_tabel_jucator_2.Text = "COMP 1"
        Me.label_tabel_jucator_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_tabel_jucator_2.Visible = False
        '
        'label_tabel_jucator_3
        '
        Me.label_tabel_jucator_3.BackColor = System.Drawing.Color.Transparent
        Me.label_tabel_jucator_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_tabel_jucator_3.Location = New System.Drawing.Point(822, 48)
        Me.label_tabel_jucator_3.Name = "label_tabel_jucator_3"
        Me.label_tabel_jucator_3.Size = New System.Drawing.Size(61, 12)
        Me.label_tabel_jucator_3.TabIndex = 1143
        Me.label_tabel_jucator_3.Text = "COMP 2"
        Me.label_tabel_jucator_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_tabel_jucator_3.Visible = False
        '
        'label_tabel_jucator_6
        '
        Me.label_tabel_jucator_6.BackColor = System.Drawing.Color.Transparent
        Me.label_tabel_jucator_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_tabel_jucator_6.Location = New System.Drawing.Point(1027, 48)
        Me.label_tabel_jucator_6.Name = "label_tabel_jucator_6"
        Me.label_tabel_jucator_6.Size = New System.Drawing.Size(65, 12)
        Me.label_tabel_jucator_6.TabIndex = 1146
        Me.label_tabel_jucator_6.Text = "COMP 5"
        Me.label_tabel_jucator_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_tabel_jucator_6.Visible = False
        '
        'label_tabel_jucator_5
        '
        Me.label_tabel_jucator_5.BackColor = System.Drawing.Color.Transparent
        Me.label_tabel_jucator_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_tabel_jucator_5.Location = New System.Drawing.Point(959, 48)
        Me.label_tabel_jucator_5.Name = "label_tabel_jucator_5"
        Me.label_tabel_jucator_5.Size = New System.Drawing.Size(62, 12)
        Me.label_tabel_jucator_5.TabIndex = 1145
        Me.label_tabel_jucator_5.Text = "COMP 4"
        Me.label_tabel_jucator_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_tabel_jucator_5.Visible = False
        '
        'label_tabel_jucator_4
        '
        Me.label_tabel_jucator_4.BackColor = System.Drawing.Color.Transparent
        Me.label_tabel_jucator_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_tabel_jucator_4.Location = New System.Drawing.Point(889, 48)
        Me.label_tabel_jucator_4.Name = "label_tabel_jucator_4"
        Me.label_tabel_jucator_4.Size = New System.Drawing.Size(64, 12)
        Me.label_tabel_jucator_4.TabIndex = 1144
        Me.label_tabel_jucator_4.Text = "COMP 3"
        Me.label_tabel_jucator_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_tabel_jucator_4.Visible = False
        '
        'label_legenda_1
        '
        Me.label_legenda_1.BackColor = System.Drawing.Color.Transparent
        Me.label_legenda_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_legenda_1.Location = New System.Drawing.Point(659, 548)
        Me.label_legenda_1.Name = "label_legenda_1"
        Me.label_legenda_1.Size = New System.Drawing.Size(13, 13)
        Me.label_legenda_1.TabIndex = 1157
        Me.label_legenda_1.Text = "L"
        Me.label_legenda_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_legenda_1.Visible = False
        '
        'label_legenda_2
        '
        Me.label_legenda_2.AutoSize = True
        Me.label_legenda_2.BackColor = System.Drawing.Color.Transparent
        Me.label_legenda_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_legenda_2.Location = New System.Drawing.Point(676, 548)
        Me.label_legenda_2.Name = "label_legenda_2"
        Me.label_legenda_2.Size = New System.Drawing.Size(70, 13)
        Me.label_legenda_2.TabIndex = 1158
        Me.label_legenda_2.Text = "- maini licitate"
        Me.label_legenda_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_legenda_2.Visible = False
        '
        'label_legenda_4
        '
        Me.label_legenda_4.AutoSize = True
        Me.label_legenda_4.BackColor = System.Drawing.Color.Transparent
        Me.label_legenda_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_legenda_4.Location = New System.Drawing.Point(788, 548)
        Me.label_legenda_4.Name = "label_legenda_4"
        Me.label_legenda_4.Size = New System.Drawing.Size(70, 13)
        Me.label_legenda_4.TabIndex = 1160
        Me.label_legenda_4.Text = "- maini facute"
        Me.label_legenda_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_legenda_4.Visible = False
        '
        'label_legenda_3
        '
        Me.label_legenda_3.BackColor = System.Drawing.Color.Transparent
        Me.label_legenda_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_legenda_3.Location = New System.Drawing.Point(771, 548)
        Me.label_legenda_3.Name = "label_legenda_3"
        Me.label_legenda_3.Size = New System.Drawing.Size(13, 13)
        Me.label_legenda_3.TabIndex = 1159
        Me.label_legenda_3.Text = "F"
        Me.label_legenda_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_legenda_3.Visible = False
        '
        'game_menu
        '
        Me.game_menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JocToolStripMenuItem})
        Me.game_menu.Location = New System.Drawing.Point(0, 0)
        Me.game_menu.Name = "game_menu"
        Me.game_menu.Size = New System.Drawing.Size(642, 24)
        Me.game_menu.TabIndex = 1161
        Me.game_menu.Text = "MenuStrip1"
        '
        'JocToolStripMenuItem
        '
        Me.JocToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JocNouToolStripMenuItem, Me.menu_optiuni, Me.menu_top, Me.ToolStripMenuItem1, Me.IesireToolStripMenuItem})
        Me.JocToolStripMenuItem.Name = "JocToolStripMenuItem"
        Me.JocToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.JocToolStripMenuItem.Text = "Joc"
        '
        'JocNouToolStripMenuItem
        '
        Me.JocNouToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_jucatori_3, Me.menu_jucatori_4, Me.menu_jucatori_5, Me.menu_jucatori_6})
        Me.JocNouToolStripMenuItem.Name = "JocNouToolStripMenuItem"
        Me.JocNouToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.JocNouToolStripMenuItem.Text = "Joc nou"
        '
        'menu_jucatori_3
        '
        Me.menu_jucatori_3.Name = "menu_jucatori_3"
        Me.menu_jucatori_3.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.menu_jucatori_3.Size = New System.Drawing.Size(138, 22)
        Me.menu_jucatori_3.Text = "3 jucatori"
        '
        'menu_jucatori_4
        '
        Me.menu_jucatori_4.Name = "menu_jucatori_4"
        Me.menu_jucatori_4.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.menu_jucatori_4.Size = New System.Drawing.Size(138, 22)
        Me.menu_jucatori_4.Text = "4 jucatori"
        '
        'menu_jucatori_5
        '
        Me.menu_jucatori_5.Name = "menu_jucatori_5"
        Me.menu_jucatori_5.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.menu_jucatori_5.Size = New System.Drawing.Size(138, 22)
        Me.menu_jucatori_5.Text = "5 jucatori"
        '
        'menu_jucatori_6
        '
        Me.menu_jucatori_6.Name = "menu_jucatori_6"
        Me.menu_jucatori_6.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.menu_jucatori_6.Size = New System.Drawing.Size(138, 22)
        Me.menu_jucatori_6.Text = "6 jucatori"
        '
        'menu_optiuni
        '
        Me.menu_optiuni.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_personalizare})
        Me.menu_optiuni.Name = "menu_optiuni"
        Me.menu_optiuni.Size = New System.Drawing.Size(130, 22)
        Me.menu_optiuni.Text = "Optiuni"
        '
        'menu_personalizare
        '
        Me.menu_personalizare.Name = "menu_personalizare"
        Me.menu_personalizare.Size = New System.Drawing.Size(150, 22)
        Me.menu_personalizare.Text = "Personalizare..."
        '
        'menu_top
        '
        Me.menu_top.Name = "menu_top"
        Me.menu_top.Size = New System.Drawing.Size(130, 22)
        Me.menu_top.Text = "Statistica..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(127, 6)
        '
        'IesireToolStripMenuItem
        '
        Me.IesireToolStripMenuItem.Name = "IesireToolStripMenuItem"
        Me.IesireToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.IesireToolStripMenuItem.Text = "Iesire"
        '
        'linie_orizontala_31
        '
        Me.linie_orizontala_31.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_31.Location = New System.Drawing.Point(662, 516)
        Me.linie_orizontala_31.Name = "linie_orizontala_31"
        Me.linie_orizontala_31.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_31.TabIndex = 1166
        Me.linie_orizontala_31.TabStop = False
        Me.linie_orizontala_31.Visible = False
        '
        'linie_orizontala_30
        '
        Me.linie_orizontala_30.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_30.Location = New System.Drawing.Point(662, 503)
        Me.linie_orizontala_30.Name = "linie_orizontala_30"
        Me.linie_orizontala_30.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_30.TabIndex = 1167
        Me.linie_orizontala_30.TabStop = False
        Me.linie_orizontala_30.Visible = False
        '
        'linie_orizontala_29
        '
        Me.linie_orizontala_29.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_29.Location = New System.Drawing.Point(662, 487)
        Me.linie_orizontala_29.Name = "linie_orizontala_29"
        Me.linie_orizontala_29.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_29.TabIndex = 1168
        Me.linie_orizontala_29.TabStop = False
        Me.linie_orizontala_29.Visible = False
        '
        'linie_orizontala_28
        '
        Me.linie_orizontala_28.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_28.Location = New System.Drawing.Point(662, 472)
        Me.linie_orizontala_28.Name = "linie_orizontala_28"
        Me.linie_orizontala_28.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_28.TabIndex = 1169
        Me.linie_orizontala_28.TabStop = False
        Me.linie_orizontala_28.Visible = False
        '
        'linie_orizontala_27
        '
        Me.linie_orizontala_27.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_27.Location = New System.Drawing.Point(662, 458)
        Me.linie_orizontala_27.Name = "linie_orizontala_27"
        Me.linie_orizontala_27.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_27.TabIndex = 1170
        Me.linie_orizontala_27.TabStop = False
        Me.linie_orizontala_27.Visible = False
        '
        'linie_orizontala_26
        '
        Me.linie_orizontala_26.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_26.Location = New System.Drawing.Point(662, 441)
        Me.linie_orizontala_26.Name = "linie_orizontala_26"
        Me.linie_orizontala_26.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_26.TabIndex = 1171
        Me.linie_orizontala_26.TabStop = False
        Me.linie_orizontala_26.Visible = False
        '
        'linie_orizontala_25
        '
        Me.linie_orizontala_25.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_25.Location = New System.Drawing.Point(662, 428)
        Me.linie_orizontala_25.Name = "linie_orizontala_25"
        Me.linie_orizontala_25.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_25.TabIndex = 1172
        Me.linie_orizontala_25.TabStop = False
        Me.linie_orizontala_25.Visible = False
        '
        'linie_orizontala_24
        '
        Me.linie_orizontala_24.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_24.Location = New System.Drawing.Point(662, 412)
        Me.linie_orizontala_24.Name = "linie_orizontala_24"
        Me.linie_orizontala_24.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_24.TabIndex = 1173
        Me.linie_orizontala_24.TabStop = False
        Me.linie_orizontala_24.Visible = False
        '
        'linie_orizontala_23
        '
        Me.linie_orizontala_23.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_23.Location = New System.Drawing.Point(662, 397)
        Me.linie_orizontala_23.Name = "linie_orizontala_23"
        Me.linie_orizontala_23.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_23.TabIndex = 1174
        Me.linie_orizontala_23.TabStop = False
        Me.linie_orizontala_23.Visible = False
        '
        'linie_orizontala_22
        '
        Me.linie_orizontala_22.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_22.Location = New System.Drawing.Point(662, 383)
        Me.linie_orizontala_22.Name = "linie_orizontala_22"
        Me.linie_orizontala_22.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_22.TabIndex = 1175
        Me.linie_orizontala_22.TabStop = False
        Me.linie_orizontala_22.Visible = False
        '
        'linie_orizontala_21
        '
        Me.linie_orizontala_21.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_21.Location = New System.Drawing.Point(662, 367)
        Me.linie_orizontala_21.Name = "linie_orizontala_21"
        Me.linie_orizontala_21.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_21.TabIndex = 1176
        Me.linie_orizontala_21.TabStop = False
        Me.linie_orizontala_21.Visible = False
        '
        'linie_orizontala_20
        '
        Me.linie_orizontala_20.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_20.Location = New System.Drawing.Point(662, 353)
        Me.linie_orizontala_20.Name = "linie_orizontala_20"
        Me.linie_orizontala_20.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_20.TabIndex = 1177
        Me.linie_orizontala_20.TabStop = False
        Me.linie_orizontala_20.Visible = False
        '
        'linie_orizontala_19
        '
        Me.linie_orizontala_19.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_19.Location = New System.Drawing.Point(662, 336)
        Me.linie_orizontala_19.Name = "linie_orizontala_19"
        Me.linie_orizontala_19.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_19.TabIndex = 1178
        Me.linie_orizontala_19.TabStop = False
        Me.linie_orizontala_19.Visible = False
        '
        'linie_orizontala_18
        '
        Me.linie_orizontala_18.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_18.Location = New System.Drawing.Point(662, 322)
        Me.linie_orizontala_18.Name = "linie_orizontala_18"
        Me.linie_orizontala_18.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_18.TabIndex = 1179
        Me.linie_orizontala_18.TabStop = False
        Me.linie_orizontala_18.Visible = False
        '
        'linie_orizontala_17
        '
        Me.linie_orizontala_17.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_17.Location = New System.Drawing.Point(662, 307)
        Me.linie_orizontala_17.Name = "linie_orizontala_17"
        Me.linie_orizontala_17.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_17.TabIndex = 1180
        Me.linie_orizontala_17.TabStop = False
        Me.linie_orizontala_17.Visible = False
        '
        'linie_orizontala_16
        '
        Me.linie_orizontala_16.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_16.Location = New System.Drawing.Point(662, 291)
        Me.linie_orizontala_16.Name = "linie_orizontala_16"
        Me.linie_orizontala_16.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_16.TabIndex = 1181
        Me.linie_orizontala_16.TabStop = False
        Me.linie_orizontala_16.Visible = False
        '
        'linie_orizontala_15
        '
        Me.linie_orizontala_15.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_15.Location = New System.Drawing.Point(662, 277)
        Me.linie_orizontala_15.Name = "linie_orizontala_15"
        Me.linie_orizontala_15.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_15.TabIndex = 1182
        Me.linie_orizontala_15.TabStop = False
        Me.linie_orizontala_15.Visible = False
        '
        'linie_orizontala_14
        '
        Me.linie_orizontala_14.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_14.Location = New System.Drawing.Point(662, 262)
        Me.linie_orizontala_14.Name = "linie_orizontala_14"
        Me.linie_orizontala_14.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_14.TabIndex = 1183
        Me.linie_orizontala_14.TabStop = False
        Me.linie_orizontala_14.Visible = False
        '
        'linie_orizontala_13
        '
        Me.linie_orizontala_13.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_13.Location = New System.Drawing.Point(662, 248)
        Me.linie_orizontala_13.Name = "linie_orizontala_13"
        Me.linie_orizontala_13.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_13.TabIndex = 1184
        Me.linie_orizontala_13.TabStop = False
        Me.linie_orizontala_13.Visible = False
        '
        'linie_orizontala_12
        '
        Me.linie_orizontala_12.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_12.Location = New System.Drawing.Point(662, 232)
        Me.linie_orizontala_12.Name = "linie_orizontala_12"
        Me.linie_orizontala_12.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_12.TabIndex = 1185
        Me.linie_orizontala_12.TabStop = False
        Me.linie_orizontala_12.Visible = False
        '
        'linie_orizontala_11
        '
        Me.linie_orizontala_11.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_11.Location = New System.Drawing.Point(662, 217)
        Me.linie_orizontala_11.Name = "linie_orizontala_11"
        Me.linie_orizontala_11.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_11.TabIndex = 1186
        Me.linie_orizontala_11.TabStop = False
        Me.linie_orizontala_11.Visible = False
        '
        'linie_orizontala_10
        '
        Me.linie_orizontala_10.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_10.Location = New System.Drawing.Point(662, 203)
        Me.linie_orizontala_10.Name = "linie_orizontala_10"
        Me.linie_orizontala_10.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_10.TabIndex = 1187
        Me.linie_orizontala_10.TabStop = False
        Me.linie_orizontala_10.Visible = False
        '
        'linie_orizontala_9
        '
        Me.linie_orizontala_9.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_9.Location = New System.Drawing.Point(662, 187)
        Me.linie_orizontala_9.Name = "linie_orizontala_9"
        Me.linie_orizontala_9.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_9.TabIndex = 1188
        Me.linie_orizontala_9.TabStop = False
        Me.linie_orizontala_9.Visible = False
        '
        'linie_orizontala_8
        '
        Me.linie_orizontala_8.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_8.Location = New System.Drawing.Point(662, 172)
        Me.linie_orizontala_8.Name = "linie_orizontala_8"
        Me.linie_orizontala_8.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_8.TabIndex = 1189
        Me.linie_orizontala_8.TabStop = False
        Me.linie_orizontala_8.Visible = False
        '
        'linie_orizontala_7
        '
        Me.linie_orizontala_7.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_7.Location = New System.Drawing.Point(662, 157)
        Me.linie_orizontala_7.Name = "linie_orizontala_7"
        Me.linie_orizontala_7.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_7.TabIndex = 1190
        Me.linie_orizontala_7.TabStop = False
        Me.linie_orizontala_7.Visible = False
        '
        'linie_orizontala_6
        '
        Me.linie_orizontala_6.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_6.Location = New System.Drawing.Point(662, 143)
        Me.linie_orizontala_6.Name = "linie_orizontala_6"
        Me.linie_orizontala_6.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_6.TabIndex = 1191
        Me.linie_orizontala_6.TabStop = False
        Me.linie_orizontala_6.Visible = False
        '
        'linie_orizontala_5
        '
        Me.linie_orizontala_5.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_5.Location = New System.Drawing.Point(662, 127)
        Me.linie_orizontala_5.Name = "linie_orizontala_5"
        Me.linie_orizontala_5.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_5.TabIndex = 1192
        Me.linie_orizontala_5.TabStop = False
        Me.linie_orizontala_5.Visible = False
        '
        'linie_orizontala_4
        '
        Me.linie_orizontala_4.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_4.Location = New System.Drawing.Point(662, 112)
        Me.linie_orizontala_4.Name = "linie_orizontala_4"
        Me.linie_orizontala_4.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_4.TabIndex = 1193
        Me.linie_orizontala_4.TabStop = False
        Me.linie_orizontala_4.Visible = False
        '
        'linie_orizontala_3
        '
        Me.linie_orizontala_3.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_3.Location = New System.Drawing.Point(662, 97)
        Me.linie_orizontala_3.Name = "linie_orizontala_3"
        Me.linie_orizontala_3.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_3.TabIndex = 1194
        Me.linie_orizontala_3.TabStop = False
        Me.linie_orizontala_3.Visible = False
        '
        'linie_orizontala_2
        '
        Me.linie_orizontala_2.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_2.Location = New System.Drawing.Point(662, 82)
        Me.linie_orizontala_2.Name = "linie_orizontala_2"
        Me.linie_orizontala_2.Size = New System.Drawing.Size(431, 2)
        Me.linie_orizontala_2.TabIndex = 1195
        Me.linie_orizontala_2.TabStop = False
        Me.linie_orizontala_2.Visible = False
        '
        'linie_orizontala_1
        '
        Me.linie_orizontala_1.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_1.Location = New System.Drawing.Point(678, 63)
        Me.linie_orizontala_1.Name = "linie_orizontala_1"
        Me.linie_orizontala_1.Size = New System.Drawing.Size(415, 2)
        Me.linie_orizontala_1.TabIndex = 1196
        Me.linie_orizontala_1.TabStop = False
        Me.linie_orizontala_1.Visible = False
        '
        'linie_orizontala_0
        '
        Me.linie_orizontala_0.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_0.Location = New System.Drawing.Point(662, 44)
        Me.linie_orizontala_0.Name = "linie_orizontala_0"
        Me.linie_orizontala_0.Size = New System.Drawing.Size(431, 2)
        Me.linie_orizontala_0.TabIndex = 1197
        Me.linie_orizontala_0.TabStop = False
        Me.linie_orizontala_0.Visible = False
        '
        'linie_orizontala_32
        '
        Me.linie_orizontala_32.BackColor = System.Drawing.Color.Black
        Me.linie_orizontala_32.Location = New System.Drawing.Point(662, 531)
        Me.linie_orizontala_32.Name = "linie_orizontala_32"
        Me.linie_orizontala_32.Size = New System.Drawing.Size(431, 1)
        Me.linie_orizontala_32.TabIndex = 1198
        Me.linie_orizontala_32.TabStop = False
        Me.linie_orizontala_32.Visible = False
        '
        'linie_verticala_16
        '
        Me.linie_verticala_16.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_16.Location = New System.Drawing.Point(1022, 44)
        Me.linie_verticala_16.Name = "linie_verticala_16"
        Me.linie_verticala_16.Size = New System.Drawing.Size(2, 487)
        Me.linie_verticala_16.TabIndex = 1200
        Me.linie_verticala_16.Visible = False
        '
        'linie_verticala_19
        '
        Me.linie_verticala_19.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_19.Location = New System.Drawing.Point(1092, 44)
        Me.linie_verticala_19.Name = "linie_verticala_19"
        Me.linie_verticala_19.Size = New System.Drawing.Size(2, 487)
        Me.linie_verticala_19.TabIndex = 1201
        Me.linie_verticala_19.Visible = False
        '
        'linie_verticala_13
        '
        Me.linie_verticala_13.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_13.Location = New System.Drawing.Point(953, 45)
        Me.linie_verticala_13.Name = "linie_verticala_13"
        Me.linie_verticala_13.Size = New System.Drawing.Size(2, 487)
        Me.linie_verticala_13.TabIndex = 1202
        Me.linie_verticala_13.Visible = False
        '
        'linie_verticala_10
        '
        Me.linie_verticala_10.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_10.Location = New System.Drawing.Point(883, 44)
        Me.linie_verticala_10.Name = "linie_verticala_10"
        Me.linie_verticala_10.Size = New System.Drawing.Size(2, 487)
        Me.linie_verticala_10.TabIndex = 1203
        Me.linie_verticala_10.Visible = False
        '
        'linie_verticala_7
        '
        Me.linie_verticala_7.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_7.Location = New System.Drawing.Point(812, 45)
        Me.linie_verticala_7.Name = "linie_verticala_7"
        Me.linie_verticala_7.Size = New System.Drawing.Size(2, 487)
        Me.linie_verticala_7.TabIndex = 1204
        Me.linie_verticala_7.Visible = False
        '
        'linie_verticala_4
        '
        Me.linie_verticala_4.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_4.Location = New System.Drawing.Point(745, 45)
        Me.linie_verticala_4.Name = "linie_verticala_4"
        Me.linie_verticala_4.Size = New System.Drawing.Size(2, 487)
        Me.linie_verticala_4.TabIndex = 1205
        Me.linie_verticala_4.Visible = False
        '
        'linie_verticala_1
        '
        Me.linie_verticala_1.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_1.Location = New System.Drawing.Point(678, 45)
        Me.linie_verticala_1.Name = "linie_verticala_1"
        Me.linie_verticala_1.Size = New System.Drawing.Size(2, 487)
        Me.linie_verticala_1.TabIndex = 1206
        Me.linie_verticala_1.Visible = False
        '
        'linie_verticala_0
        '
        Me.linie_verticala_0.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_0.Location = New System.Drawing.Point(662, 44)
        Me.linie_verticala_0.Name = "linie_verticala_0"
        Me.linie_verticala_0.Size = New System.Drawing.Size(2, 487)
        Me.linie_verticala_0.TabIndex = 1207
        Me.linie_verticala_0.Visible = False
        '
        'linie_verticala_17
        '
        Me.linie_verticala_17.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_17.Location = New System.Drawing.Point(1042, 63)
        Me.linie_verticala_17.Name = "linie_verticala_17"
        Me.linie_verticala_17.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_17.TabIndex = 1208
        Me.linie_verticala_17.Visible = False
        '
        'linie_verticala_18
        '
        Me.linie_verticala_18.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_18.Location = New System.Drawing.Point(1061, 63)
        Me.linie_verticala_18.Name = "linie_verticala_18"
        Me.linie_verticala_18.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_18.TabIndex = 1209
        Me.linie_verticala_18.Visible = False
        '
        'linie_verticala_14
        '
        Me.linie_verticala_14.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_14.Location = New System.Drawing.Point(973, 63)
        Me.linie_verticala_14.Name = "linie_verticala_14"
        Me.linie_verticala_14.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_14.TabIndex = 1210
        Me.linie_verticala_14.Visible = False
        '
        'linie_verticala_15
        '
        Me.linie_verticala_15.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_15.Location = New System.Drawing.Point(992, 63)
        Me.linie_verticala_15.Name = "linie_verticala_15"
        Me.linie_verticala_15.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_15.TabIndex = 1211
        Me.linie_verticala_15.Visible = False
        '
        'linie_verticala_11
        '
        Me.linie_verticala_11.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_11.Location = New System.Drawing.Point(903, 63)
        Me.linie_verticala_11.Name = "linie_verticala_11"
        Me.linie_verticala_11.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_11.TabIndex = 1212
        Me.linie_verticala_11.Visible = False
        '
        'linie_verticala_12
        '
        Me.linie_verticala_12.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_12.Location = New System.Drawing.Point(922, 63)
        Me.linie_verticala_12.Name = "linie_verticala_12"
        Me.linie_verticala_12.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_12.TabIndex = 1213
        Me.linie_verticala_12.Visible = False
        '
        'linie_verticala_9
        '
        Me.linie_verticala_9.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_9.Location = New System.Drawing.Point(852, 63)
        Me.linie_verticala_9.Name = "linie_verticala_9"
        Me.linie_verticala_9.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_9.TabIndex = 1214
        Me.linie_verticala_9.Visible = False
        '
        'linie_verticala_8
        '
        Me.linie_verticala_8.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_8.Location = New System.Drawing.Point(834, 63)
        Me.linie_verticala_8.Name = "linie_verticala_8"
        Me.linie_verticala_8.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_8.TabIndex = 1215
        Me.linie_verticala_8.Visible = False
        '
        'linie_verticala_5
        '
        Me.linie_verticala_5.BackColor = System.Drawing.Color.Black
        Me.linie_verticala_5.Location = New System.Drawing.Point(763, 63)
        Me.linie_verticala_5.Name = "linie_verticala_5"
        Me.linie_verticala_5.Size = New System.Drawing.Size(1, 469)
        Me.linie_verticala_5.TabIndex = 1216
        Me.linie_verticala_5.Visible = False
        '
        'linie_verticala_6
        '
        Me.linie_verticala_6.BackColor = System.Drawing.Color.Black
    End Sub

End Class
