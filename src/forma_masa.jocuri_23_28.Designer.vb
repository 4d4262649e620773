Partial Class forma_masa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'label_facute_163
        '
        Me.label_facute_163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_163.Visible = False
        '
        'label_licitare_163
        '
        Me.label_licitare_163.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_163.Location = New System.Drawing.Point(683, 487)
        Me.label_licitare_163.Name = "label_licitare_163"
        Me.label_licitare_163.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_163.TabIndex = 1075
        Me.label_licitare_163.Text = "0"
        Me.label_licitare_163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_163.Visible = False
        '
        'label_scor_162
        '
        Me.label_scor_162.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_162.Location = New System.Drawing.Point(1067, 472)
        Me.label_scor_162.Name = "label_scor_162"
        Me.label_scor_162.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_162.TabIndex = 1074
        Me.label_scor_162.Text = "xxx"
        Me.label_scor_162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_162.Visible = False
        '
        'label_facute_162
        '
        Me.label_facute_162.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_162.Location = New System.Drawing.Point(1048, 472)
        Me.label_facute_162.Name = "label_facute_162"
        Me.label_facute_162.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_162.TabIndex = 1073
        Me.label_facute_162.Text = "0"
        Me.label_facute_162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_162.Visible = False
        '
        'label_licitare_162
        '
        Me.label_licitare_162.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_162.Location = New System.Drawing.Point(1029, 472)
        Me.label_licitare_162.Name = "label_licitare_162"
        Me.label_licitare_162.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_162.TabIndex = 1072
        Me.label_licitare_162.Text = "0"
        Me.label_licitare_162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_162.Visible = False
        '
        'label_scor_161
        '
        Me.label_scor_161.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_161.Location = New System.Drawing.Point(998, 472)
        Me.label_scor_161.Name = "label_scor_161"
        Me.label_scor_161.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_161.TabIndex = 1071
        Me.label_scor_161.Text = "xxx"
        Me.label_scor_161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_161.Visible = False
        '
        'label_facute_161
        '
        Me.label_facute_161.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_161.Location = New System.Drawing.Point(979, 472)
        Me.label_facute_161.Name = "label_facute_161"
        Me.label_facute_161.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_161.TabIndex = 1070
        Me.label_facute_161.Text = "0"
        Me.label_facute_161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_161.Visible = False
        '
        'label_licitare_161
        '
        Me.label_licitare_161.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_161.Location = New System.Drawing.Point(960, 472)
        Me.label_licitare_161.Name = "label_licitare_161"
        Me.label_licitare_161.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_161.TabIndex = 1069
        Me.label_licitare_161.Text = "0"
        Me.label_licitare_161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_161.Visible = False
        '
        'label_scor_160
        '
        Me.label_scor_160.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_160.Location = New System.Drawing.Point(928, 472)
        Me.label_scor_160.Name = "label_scor_160"
        Me.label_scor_160.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_160.TabIndex = 1068
        Me.label_scor_160.Text = "xxx"
        Me.label_scor_160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_160.Visible = False
        '
        'label_facute_160
        '
        Me.label_facute_160.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_160.Location = New System.Drawing.Point(909, 472)
        Me.label_facute_160.Name = "label_facute_160"
        Me.label_facute_160.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_160.TabIndex = 1067
        Me.label_facute_160.Text = "0"
        Me.label_facute_160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_160.Visible = False
        '
        'label_licitare_160
        '
        Me.label_licitare_160.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_160.Location = New System.Drawing.Point(890, 472)
        Me.label_licitare_160.Name = "label_licitare_160"
        Me.label_licitare_160.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_160.TabIndex = 1066
        Me.label_licitare_160.Text = "0"
        Me.label_licitare_160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_160.Visible = False
        '
        'label_scor_159
        '
        Me.label_scor_159.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_159.Location = New System.Drawing.Point(858, 472)
        Me.label_scor_159.Name = "label_scor_159"
        Me.label_scor_159.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_159.TabIndex = 1065
        Me.label_scor_159.Text = "xxx"
        Me.label_scor_159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_159.Visible = False
        '
        'label_facute_159
        '
        Me.label_facute_159.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_159.Location = New System.Drawing.Point(839, 472)
        Me.label_facute_159.Name = "label_facute_159"
        Me.label_facute_159.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_159.TabIndex = 1064
        Me.label_facute_159.Text = "0"
        Me.label_facute_159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_159.Visible = False
        '
        'label_licitare_159
        '
        Me.label_licitare_159.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_159.Location = New System.Drawing.Point(820, 472)
        Me.label_licitare_159.Name = "label_licitare_159"
        Me.label_licitare_159.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_159.TabIndex = 1063
        Me.label_licitare_159.Text = "0"
        Me.label_licitare_159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_159.Visible = False
        '
        'label_scor_158
        '
        Me.label_scor_158.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_158.Location = New System.Drawing.Point(788, 472)
        Me.label_scor_158.Name = "label_scor_158"
        Me.label_scor_158.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_158.TabIndex = 1062
        Me.label_scor_158.Text = "xxx"
        Me.label_scor_158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_158.Visible = False
        '
        'label_facute_158
        '
        Me.label_facute_158.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_158.Location = New System.Drawing.Point(769, 472)
        Me.label_facute_158.Name = "label_facute_158"
        Me.label_facute_158.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_158.TabIndex = 1061
        Me.label_facute_158.Text = "0"
        Me.label_facute_158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_158.Visible = False
        '
        'label_licitare_158
        '
        Me.label_licitare_158.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_158.Location = New System.Drawing.Point(750, 472)
        Me.label_licitare_158.Name = "label_licitare_158"
        Me.label_licitare_158.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_158.TabIndex = 1060
        Me.label_licitare_158.Text = "0"
        Me.label_licitare_158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_158.Visible = False
        '
        'label_joc_27
        '
        Me.label_joc_27.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_27.Location = New System.Drawing.Point(664, 472)
        Me.label_joc_27.Name = "label_joc_27"
        Me.label_joc_27.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_27.TabIndex = 1059
        Me.label_joc_27.Text = "1"
        Me.label_joc_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_27.Visible = False
        '
        'label_scor_157
        '
        Me.label_scor_157.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_157.Location = New System.Drawing.Point(721, 472)
        Me.label_scor_157.Name = "label_scor_157"
        Me.label_scor_157.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_157.TabIndex = 1058
        Me.label_scor_157.Text = "xxx"
        Me.label_scor_157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_157.Visible = False
        '
        'label_facute_157
        '
        Me.label_facute_157.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_157.Location = New System.Drawing.Point(702, 472)
        Me.label_facute_157.Name = "label_facute_157"
        Me.label_facute_157.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_157.TabIndex = 1057
        Me.label_facute_157.Text = "0"
        Me.label_facute_157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_157.Visible = False
        '
        'label_licitare_157
        '
        Me.label_licitare_157.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_157.Location = New System.Drawing.Point(683, 472)
        Me.label_licitare_157.Name = "label_licitare_157"
        Me.label_licitare_157.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_157.TabIndex = 1056
        Me.label_licitare_157.Text = "0"
        Me.label_licitare_157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_157.Visible = False
        '
        'label_scor_156
        '
        Me.label_scor_156.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_156.Location = New System.Drawing.Point(1067, 458)
        Me.label_scor_156.Name = "label_scor_156"
        Me.label_scor_156.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_156.TabIndex = 1055
        Me.label_scor_156.Text = "xxx"
        Me.label_scor_156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_156.Visible = False
        '
        'label_facute_156
        '
        Me.label_facute_156.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_156.Location = New System.Drawing.Point(1048, 458)
        Me.label_facute_156.Name = "label_facute_156"
        Me.label_facute_156.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_156.TabIndex = 1054
        Me.label_facute_156.Text = "0"
        Me.label_facute_156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_156.Visible = False
        '
        'label_licitare_156
        '
        Me.label_licitare_156.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_156.Location = New System.Drawing.Point(1029, 458)
        Me.label_licitare_156.Name = "label_licitare_156"
        Me.label_licitare_156.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_156.TabIndex = 1053
        Me.label_licitare_156.Text = "0"
        Me.label_licitare_156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_156.Visible = False
        '
        'label_scor_155
        '
        Me.label_scor_155.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_155.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_155.Location = New System.Drawing.Point(998, 458)
        Me.label_scor_155.Name = "label_scor_155"
        Me.label_scor_155.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_155.TabIndex = 1052
        Me.label_scor_155.Text = "xxx"
        Me.label_scor_155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_155.Visible = False
        '
        'label_facute_155
        '
        Me.label_facute_155.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_155.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_155.Location = New System.Drawing.Point(979, 458)
        Me.label_facute_155.Name = "label_facute_155"
        Me.label_facute_155.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_155.TabIndex = 1051
        Me.label_facute_155.Text = "0"
        Me.label_facute_155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_155.Visible = False
        '
        'label_licitare_155
        '
        Me.label_licitare_155.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_155.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_155.Location = New System.Drawing.Point(960, 458)
        Me.label_licitare_155.Name = "label_licitare_155"
        Me.label_licitare_155.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_155.TabIndex = 1050
        Me.label_licitare_155.Text = "0"
        Me.label_licitare_155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_155.Visible = False
        '
        'label_scor_154
        '
        Me.label_scor_154.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_154.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_154.Location = New System.Drawing.Point(928, 458)
        Me.label_scor_154.Name = "label_scor_154"
        Me.label_scor_154.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_154.TabIndex = 1049
        Me.label_scor_154.Text = "xxx"
        Me.label_scor_154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_154.Visible = False
        '
        'label_facute_154
        '
        Me.label_facute_154.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_154.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_154.Location = New System.Drawing.Point(909, 458)
        Me.label_facute_154.Name = "label_facute_154"
        Me.label_facute_154.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_154.TabIndex = 1048
        Me.label_facute_154.Text = "0"
        Me.label_facute_154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_154.Visible = False
        '
        'label_licitare_154
        '
        Me.label_licitare_154.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_154.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_154.Location = New System.Drawing.Point(890, 458)
        Me.label_licitare_154.Name = "label_licitare_154"
        Me.label_licitare_154.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_154.TabIndex = 1047
        Me.label_licitare_154.Text = "0"
        Me.label_licitare_154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_154.Visible = False
        '
        'label_scor_153
        '
        Me.label_scor_153.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_153.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_153.Location = New System.Drawing.Point(858, 458)
        Me.label_scor_153.Name = "label_scor_153"
        Me.label_scor_153.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_153.TabIndex = 1046
        Me.label_scor_153.Text = "xxx"
        Me.label_scor_153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_153.Visible = False
        '
        'label_facute_153
        '
        Me.label_facute_153.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_153.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_153.Location = New System.Drawing.Point(839, 458)
        Me.label_facute_153.Name = "label_facute_153"
        Me.label_facute_153.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_153.TabIndex = 1045
        Me.label_facute_153.Text = "0"
        Me.label_facute_153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_153.Visible = False
        '
        'label_licitare_153
        '
        Me.label_licitare_153.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_153.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_153.Location = New System.Drawing.Point(820, 458)
        Me.label_licitare_153.Name = "label_licitare_153"
        Me.label_licitare_153.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_153.TabIndex = 1044
        Me.label_licitare_153.Text = "0"
        Me.label_licitare_153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_153.Visible = False
        '
        'label_scor_152
        '
        Me.label_scor_152.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_152.Location = New System.Drawing.Point(788, 458)
        Me.label_scor_152.Name = "label_scor_152"
        Me.label_scor_152.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_152.TabIndex = 1043
        Me.label_scor_152.Text = "xxx"
        Me.label_scor_152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_152.Visible = False
        '
        'label_facute_152
        '
        Me.label_facute_152.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_152.Location = New System.Drawing.Point(769, 458)
        Me.label_facute_152.Name = "label_facute_152"
        Me.label_facute_152.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_152.TabIndex = 1042
        Me.label_facute_152.Text = "0"
        Me.label_facute_152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_152.Visible = False
        '
        'label_licitare_152
        '
        Me.label_licitare_152.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_152.Location = New System.Drawing.Point(750, 458)
        Me.label_licitare_152.Name = "label_licitare_152"
        Me.label_licitare_152.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_152.TabIndex = 1041
        Me.label_licitare_152.Text = "0"
        Me.label_licitare_152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_152.Visible = False
        '
        'label_joc_26
        '
        Me.label_joc_26.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_26.Location = New System.Drawing.Point(664, 458)
        Me.label_joc_26.Name = "label_joc_26"
        Me.label_joc_26.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_26.TabIndex = 1040
        Me.label_joc_26.Text = "1"
        Me.label_joc_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_26.Visible = False
        '
        'label_scor_151
        '
        Me.label_scor_151.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_151.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_151.Location = New System.Drawing.Point(721, 458)
        Me.label_scor_151.Name = "label_scor_151"
        Me.label_scor_151.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_151.TabIndex = 1039
        Me.label_scor_151.Text = "xxx"
        Me.label_scor_151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_151.Visible = False
        '
        'label_facute_151
        '
        Me.label_facute_151.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_151.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_151.Location = New System.Drawing.Point(702, 458)
        Me.label_facute_151.Name = "label_facute_151"
        Me.label_facute_151.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_151.TabIndex = 1038
        Me.label_facute_151.Text = "0"
        Me.label_facute_151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_151.Visible = False
        '
        'label_licitare_151
        '
        Me.label_licitare_151.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_151.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_151.Location = New System.Drawing.Point(683, 458)
        Me.label_licitare_151.Name = "label_licitare_151"
        Me.label_licitare_151.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_151.TabIndex = 1037
        Me.label_licitare_151.Text = "0"
        Me.label_licitare_151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_151.Visible = False
        '
        'label_scor_150
        '
        Me.label_scor_150.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_150.Location = New System.Drawing.Point(1067, 442)
        Me.label_scor_150.Name = "label_scor_150"
        Me.label_scor_150.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_150.TabIndex = 1036
        Me.label_scor_150.Text = "xxx"
        Me.label_scor_150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_150.Visible = False
        '
        'label_facute_150
        '
        Me.label_facute_150.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_150.Location = New System.Drawing.Point(1048, 442)
        Me.label_facute_150.Name = "label_facute_150"
        Me.label_facute_150.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_150.TabIndex = 1035
        Me.label_facute_150.Text = "0"
        Me.label_facute_150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_150.Visible = False
        '
        'label_licitare_150
        '
        Me.label_licitare_150.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_150.Location = New System.Drawing.Point(1029, 442)
        Me.label_licitare_150.Name = "label_licitare_150"
        Me.label_licitare_150.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_150.TabIndex = 1034
        Me.label_licitare_150.Text = "0"
        Me.label_licitare_150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_150.Visible = False
        '
        'label_scor_149
        '
        Me.label_scor_149.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_149.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_149.Location = New System.Drawing.Point(998, 442)
        Me.label_scor_149.Name = "label_scor_149"
        Me.label_scor_149.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_149.TabIndex = 1033
        Me.label_scor_149.Text = "xxx"
        Me.label_scor_149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_149.Visible = False
        '
        'label_facute_149
        '
        Me.label_facute_149.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_149.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_149.Location = New System.Drawing.Point(979, 442)
        Me.label_facute_149.Name = "label_facute_149"
        Me.label_facute_149.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_149.TabIndex = 1032
        Me.label_facute_149.Text = "0"
        Me.label_facute_149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_149.Visible = False
        '
        'label_licitare_149
        '
        Me.label_licitare_149.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_149.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_149.Location = New System.Drawing.Point(960, 442)
        Me.label_licitare_149.Name = "label_licitare_149"
        Me.label_licitare_149.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_149.TabIndex = 1031
        Me.label_licitare_149.Text = "0"
        Me.label_licitare_149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_149.Visible = False
        '
        'label_scor_148
        '
        Me.label_scor_148.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_148.Location = New System.Drawing.Point(928, 442)
        Me.label_scor_148.Name = "label_scor_148"
        Me.label_scor_148.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_148.TabIndex = 1030
        Me.label_scor_148.Text = "xxx"
        Me.label_scor_148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_148.Visible = False
        '
        'label_facute_148
        '
        Me.label_facute_148.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_148.Location = New System.Drawing.Point(909, 442)
        Me.label_facute_148.Name = "label_facute_148"
        Me.label_facute_148.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_148.TabIndex = 1029
        Me.label_facute_148.Text = "0"
        Me.label_facute_148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_148.Visible = False
        '
        'label_licitare_148
        '
        Me.label_licitare_148.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_148.Location = New System.Drawing.Point(890, 442)
        Me.label_licitare_148.Name = "label_licitare_148"
        Me.label_licitare_148.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_148.TabIndex = 1028
        Me.label_licitare_148.Text = "0"
        Me.label_licitare_148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_148.Visible = False
        '
        'label_scor_147
        '
        Me.label_scor_147.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_147.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_147.Location = New System.Drawing.Point(858, 442)
        Me.label_scor_147.Name = "label_scor_147"
        Me.label_scor_147.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_147.TabIndex = 1027
        Me.label_scor_147.Text = "xxx"
        Me.label_scor_147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_147.Visible = False
        '
        'label_facute_147
        '
        Me.label_facute_147.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_147.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_147.Location = New System.Drawing.Point(839, 442)
        Me.label_facute_147.Name = "label_facute_147"
        Me.label_facute_147.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_147.TabIndex = 1026
        Me.label_facute_147.Text = "0"
        Me.label_facute_147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_147.Visible = False
        '
        'label_licitare_147
        '
        Me.label_licitare_147.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_147.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_147.Location = New System.Drawing.Point(820, 442)
        Me.label_licitare_147.Name = "label_licitare_147"
        Me.label_licitare_147.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_147.TabIndex = 1025
        Me.label_licitare_147.Text = "0"
        Me.label_licitare_147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_147.Visible = False
        '
        'label_scor_146
        '
        Me.label_scor_146.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_146.Location = New System.Drawing.Point(788, 442)
        Me.label_scor_146.Name = "label_scor_146"
        Me.label_scor_146.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_146.TabIndex = 1024
        Me.label_scor_146.Text = "xxx"
        Me.label_scor_146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_146.Visible = False
        '
        'label_facute_146
        '
        Me.label_facute_146.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_146.Location = New System.Drawing.Point(769, 442)
        Me.label_facute_146.Name = "label_facute_146"
        Me.label_facute_146.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_146.TabIndex = 1023
        Me.label_facute_146.Text = "0"
        Me.label_facute_146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_146.Visible = False
        '
        'label_licitare_146
        '
        Me.label_licitare_146.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_146.Location = New System.Drawing.Point(750, 442)
        Me.label_licitare_146.Name = "label_licitare_146"
        Me.label_licitare_146.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_146.TabIndex = 1022
        Me.label_licitare_146.Text = "0"
        Me.label_licitare_146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_146.Visible = False
        '
        'label_joc_25
        '
        Me.label_joc_25.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_25.Location = New System.Drawing.Point(664, 442)
        Me.label_joc_25.Name = "label_joc_25"
        Me.label_joc_25.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_25.TabIndex = 1021
        Me.label_joc_25.Text = "1"
        Me.label_joc_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_25.Visible = False
        '
        'label_scor_145
        '
        Me.label_scor_145.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_145.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_145.Location = New System.Drawing.Point(721, 442)
        Me.label_scor_145.Name = "label_scor_145"
        Me.label_scor_145.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_145.TabIndex = 1020
        Me.label_scor_145.Text = "xxx"
        Me.label_scor_145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_145.Visible = False
        '
        'label_facute_145
        '
        Me.label_facute_145.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_145.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_145.Location = New System.Drawing.Point(702, 442)
        Me.label_facute_145.Name = "label_facute_145"
        Me.label_facute_145.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_145.TabIndex = 1019
        Me.label_facute_145.Text = "0"
        Me.label_facute_145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_145.Visible = False
        '
        'label_licitare_145
        '
        Me.label_licitare_145.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_145.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_145.Location = New System.Drawing.Point(683, 442)
        Me.label_licitare_145.Name = "label_licitare_145"
        Me.label_licitare_145.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_145.TabIndex = 1018
        Me.label_licitare_145.Text = "0"
        Me.label_licitare_145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_145.Visible = False
        '
        'label_scor_144
        '
        Me.label_scor_144.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_144.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_144.Location = New System.Drawing.Point(1067, 427)
        Me.label_scor_144.Name = "label_scor_144"
        Me.label_scor_144.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_144.TabIndex = 1017
        Me.label_scor_144.Text = "xxx"
        Me.label_scor_144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_144.Visible = False
        '
        'label_facute_144
        '
        Me.label_facute_144.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_144.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_144.Location = New System.Drawing.Point(1048, 427)
        Me.label_facute_144.Name = "label_facute_144"
        Me.label_facute_144.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_144.TabIndex = 1016
        Me.label_facute_144.Text = "0"
        Me.label_facute_144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_144.Visible = False
        '
        'label_licitare_144
        '
        Me.label_licitare_144.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_144.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_144.Location = New System.Drawing.Point(1029, 427)
        Me.label_licitare_144.Name = "label_licitare_144"
        Me.label_licitare_144.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_144.TabIndex = 1015
        Me.label_licitare_144.Text = "0"
        Me.label_licitare_144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_144.Visible = False
        '
        'label_scor_143
        '
        Me.label_scor_143.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_143.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_143.Location = New System.Drawing.Point(998, 427)
        Me.label_scor_143.Name = "label_scor_143"
        Me.label_scor_143.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_143.TabIndex = 1014
        Me.label_scor_143.Text = "xxx"
        Me.label_scor_143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_143.Visible = False
        '
        'label_facute_143
        '
        Me.label_facute_143.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_143.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_143.Location = New System.Drawing.Point(979, 427)
        Me.label_facute_143.Name = "label_facute_143"
        Me.label_facute_143.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_143.TabIndex = 1013
        Me.label_facute_143.Text = "0"
        Me.label_facute_143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_143.Visible = False
        '
        'label_licitare_143
        '
        Me.label_licitare_143.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_143.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_143.Location = New System.Drawing.Point(960, 427)
        Me.label_licitare_143.Name = "label_licitare_143"
        Me.label_licitare_143.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_143.TabIndex = 1012
        Me.label_licitare_143.Text = "0"
        Me.label_licitare_143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_143.Visible = False
        '
        'label_scor_142
        '
        Me.label_scor_142.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_142.Location = New System.Drawing.Point(928, 427)
        Me.label_scor_142.Name = "label_scor_142"
        Me.label_scor_142.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_142.TabIndex = 1011
        Me.label_scor_142.Text = "xxx"
        Me.label_scor_142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_142.Visible = False
        '
        'label_facute_142
        '
        Me.label_facute_142.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_142.Location = New System.Drawing.Point(909, 427)
        Me.label_facute_142.Name = "label_facute_142"
        Me.label_facute_142.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_142.TabIndex = 1010
        Me.label_facute_142.Text = "0"
        Me.label_facute_142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_142.Visible = False
        '
        'label_licitare_142
        '
        Me.label_licitare_142.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_142.Location = New System.Drawing.Point(890, 427)
        Me.label_licitare_142.Name = "label_licitare_142"
        Me.label_licitare_142.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_142.TabIndex = 1009
        Me.label_licitare_142.Text = "0"
        Me.label_licitare_142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_142.Visible = False
        '
        'label_scor_141
        '
        Me.label_scor_141.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_141.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_141.Location = New System.Drawing.Point(858, 427)
        Me.label_scor_141.Name = "label_scor_141"
        Me.label_scor_141.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_141.TabIndex = 1008
        Me.label_scor_141.Text = "xxx"
        Me.label_scor_141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_141.Visible = False
        '
        'label_facute_141
        '
        Me.label_facute_141.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_141.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_141.Location = New System.Drawing.Point(839, 427)
        Me.label_facute_141.Name = "label_facute_141"
        Me.label_facute_141.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_141.TabIndex = 1007
        Me.label_facute_141.Text = "0"
        Me.label_facute_141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_141.Visible = False
        '
        'label_licitare_141
        '
        Me.label_licitare_141.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_141.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_141.Location = New System.Drawing.Point(820, 427)
        Me.label_licitare_141.Name = "label_licitare_141"
        Me.label_licitare_141.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_141.TabIndex = 1006
        Me.label_licitare_141.Text = "0"
        Me.label_licitare_141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_141.Visible = False
        '
        'label_scor_140
        '
        Me.label_scor_140.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_140.Location = New System.Drawing.Point(788, 427)
        Me.label_scor_140.Name = "label_scor_140"
        Me.label_scor_140.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_140.TabIndex = 1005
        Me.label_scor_140.Text = "xxx"
        Me.label_scor_140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_140.Visible = False
        '
        'label_facute_140
        '
        Me.label_facute_140.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_140.Location = New System.Drawing.Point(769, 427)
        Me.label_facute_140.Name = "label_facute_140"
        Me.label_facute_140.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_140.TabIndex = 1004
        Me.label_facute_140.Text = "0"
        Me.label_facute_140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_140.Visible = False
        '
        'label_licitare_140
        '
        Me.label_licitare_140.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_140.Location = New System.Drawing.Point(750, 427)
        Me.label_licitare_140.Name = "label_licitare_140"
        Me.label_licitare_140.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_140.TabIndex = 1003
        Me.label_licitare_140.Text = "0"
        Me.label_licitare_140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_140.Visible = False
        '
        'label_joc_24
        '
        Me.label_joc_24.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_24.Location = New System.Drawing.Point(664, 427)
        Me.label_joc_24.Name = "label_joc_24"
        Me.label_joc_24.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_24.TabIndex = 1002
        Me.label_joc_24.Text = "1"
        Me.label_joc_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_24.Visible = False
        '
        'label_scor_139
        '
        Me.label_scor_139.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_139.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_139.Location = New System.Drawing.Point(721, 427)
        Me.label_scor_139.Name = "label_scor_139"
        Me.label_scor_139.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_139.TabIndex = 1001
        Me.label_scor_139.Text = "xxx"
        Me.label_scor_139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_139.Visible = False
        '
        'label_facute_139
        '
        Me.label_facute_139.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_139.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_139.Location = New System.Drawing.Point(702, 427)
        Me.label_facute_139.Name = "label_facute_139"
        Me.label_facute_139.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_139.TabIndex = 1000
        Me.label_facute_139.Text = "0"
        Me.label_facute_139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_139.Visible = False
        '
        'label_licitare_139
        '
        Me.label_licitare_139.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_139.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_139.Location = New System.Drawing.Point(683, 427)
        Me.label_licitare_139.Name = "label_licitare_139"
        Me.label_licitare_139.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_139.TabIndex = 999
        Me.label_licitare_139.Text = "0"
        Me.label_licitare_139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_139.Visible = False
        '
        'label_scor_138
        '
        Me.label_scor_138.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_138.Location = New System.Drawing.Point(1067, 412)
        Me.label_scor_138.Name = "label_scor_138"
        Me.label_scor_138.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_138.TabIndex = 998
        Me.label_scor_138.Text = "xxx"
        Me.label_scor_138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_138.Visible = False
        '
        'label_facute_138
        '
        Me.label_facute_138.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_138.Location = New System.Drawing.Point(1048, 412)
        Me.label_facute_138.Name = "label_facute_138"
        Me.label_facute_138.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_138.TabIndex = 997
        Me.label_facute_138.Text = "0"
        Me.label_facute_138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_138.Visible = False
        '
        'label_licitare_138
        '
        Me.label_licitare_138.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_138.Location = New System.Drawing.Point(1029, 412)
        Me.label_licitare_138.Name = "label_licitare_138"
        Me.label_licitare_138.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_138.TabIndex = 996
        Me.label_licitare_138.Text = "0"
        Me.label_licitare_138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_138.Visible = False
        '
        'label_scor_137
        '
        Me.label_scor_137.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_137.Location = New System.Drawing.Point(998, 412)
        Me.label_scor_137.Name = "label_scor_137"
        Me.label_scor_137.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_137.TabIndex = 995
        Me.label_scor_137.Text = "xxx"
        Me.label_scor_137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_137.Visible = False
        '
        'label_facute_137
        '
        Me.label_facute_137.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_137.Location = New System.Drawing.Point(979, 412)
        Me.label_facute_137.Name = "label_facute_137"
        Me.label_facute_137.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_137.TabIndex = 994
        Me.label_facute_137.Text = "0"
        Me.label_facute_137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_137.Visible = False
        '
        'label_licitare_137
        '
        Me.label_licitare_137.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_137.Location = New System.Drawing.Point(960, 412)
        Me.label_licitare_137.Name = "label_licitare_137"
        Me.label_licitare_137.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_137.TabIndex = 993
        Me.label_licitare_137.Text = "0"
        Me.label_licitare_137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_137.Visible = False
        '
        'label_scor_136
        '
        Me.label_scor_136.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_136.Location = New System.Drawing.Point(928, 412)
        Me.label_scor_136.Name = "label_scor_136"
        Me.label_scor_136.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_136.TabIndex = 992
        Me.label_scor_136.Text = "xxx"
    End Sub

End Class
