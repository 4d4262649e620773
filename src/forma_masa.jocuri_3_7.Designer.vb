Partial Class forma_masa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'label_licitare_22
        '
        Me.label_licitare_22.Location = New System.Drawing.Point(890, 127)
        Me.label_licitare_22.Name = "label_licitare_22"
        Me.label_licitare_22.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_22.TabIndex = 149
        Me.label_licitare_22.Text = "0"
        Me.label_licitare_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_22.Visible = False
        '
        'label_scor_21
        '
        Me.label_scor_21.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_21.Location = New System.Drawing.Point(858, 127)
        Me.label_scor_21.Name = "label_scor_21"
        Me.label_scor_21.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_21.TabIndex = 148
        Me.label_scor_21.Text = "xxx"
        Me.label_scor_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_21.Visible = False
        '
        'label_facute_21
        '
        Me.label_facute_21.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_21.Location = New System.Drawing.Point(839, 127)
        Me.label_facute_21.Name = "label_facute_21"
        Me.label_facute_21.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_21.TabIndex = 147
        Me.label_facute_21.Text = "0"
        Me.label_facute_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_21.Visible = False
        '
        'label_licitare_21
        '
        Me.label_licitare_21.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_21.Location = New System.Drawing.Point(820, 127)
        Me.label_licitare_21.Name = "label_licitare_21"
        Me.label_licitare_21.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_21.TabIndex = 146
        Me.label_licitare_21.Text = "0"
        Me.label_licitare_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_21.Visible = False
        '
        'label_scor_20
        '
        Me.label_scor_20.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_20.Location = New System.Drawing.Point(788, 127)
        Me.label_scor_20.Name = "label_scor_20"
        Me.label_scor_20.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_20.TabIndex = 145
        Me.label_scor_20.Text = "xxx"
        Me.label_scor_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_20.Visible = False
        '
        'label_facute_20
        '
        Me.label_facute_20.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_20.Location = New System.Drawing.Point(769, 127)
        Me.label_facute_20.Name = "label_facute_20"
        Me.label_facute_20.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_20.TabIndex = 144
        Me.label_facute_20.Text = "0"
        Me.label_facute_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_20.Visible = False
        '
        'label_licitare_20
        '
        Me.label_licitare_20.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_20.Location = New System.Drawing.Point(750, 127)
        Me.label_licitare_20.Name = "label_licitare_20"
        Me.label_licitare_20.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_20.TabIndex = 143
        Me.label_licitare_20.Text = "0"
        Me.label_licitare_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_20.Visible = False
        '
        'label_joc_4
        '
        Me.label_joc_4.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_4.Location = New System.Drawing.Point(664, 127)
        Me.label_joc_4.Name = "label_joc_4"
        Me.label_joc_4.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_4.TabIndex = 142
        Me.label_joc_4.Text = "1"
        Me.label_joc_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_4.Visible = False
        '
        'label_scor_19
        '
        Me.label_scor_19.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_19.Location = New System.Drawing.Point(721, 127)
        Me.label_scor_19.Name = "label_scor_19"
        Me.label_scor_19.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_19.TabIndex = 141
        Me.label_scor_19.Text = "xxx"
        Me.label_scor_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_19.Visible = False
        '
        'label_facute_19
        '
        Me.label_facute_19.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_19.Location = New System.Drawing.Point(702, 127)
        Me.label_facute_19.Name = "label_facute_19"
        Me.label_facute_19.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_19.TabIndex = 140
        Me.label_facute_19.Text = "0"
        Me.label_facute_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_19.Visible = False
        '
        'label_licitare_19
        '
        Me.label_licitare_19.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_19.Location = New System.Drawing.Point(683, 127)
        Me.label_licitare_19.Name = "label_licitare_19"
        Me.label_licitare_19.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_19.TabIndex = 139
        Me.label_licitare_19.Text = "0"
        Me.label_licitare_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_19.Visible = False
        '
        'label_scor_18
        '
        Me.label_scor_18.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_18.Location = New System.Drawing.Point(1067, 112)
        Me.label_scor_18.Name = "label_scor_18"
        Me.label_scor_18.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_18.TabIndex = 138
        Me.label_scor_18.Text = "xxx"
        Me.label_scor_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_18.Visible = False
        '
        'label_facute_18
        '
        Me.label_facute_18.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_18.Location = New System.Drawing.Point(1048, 112)
        Me.label_facute_18.Name = "label_facute_18"
        Me.label_facute_18.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_18.TabIndex = 137
        Me.label_facute_18.Text = "0"
        Me.label_facute_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_18.Visible = False
        '
        'label_licitare_18
        '
        Me.label_licitare_18.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_18.Location = New System.Drawing.Point(1029, 112)
        Me.label_licitare_18.Name = "label_licitare_18"
        Me.label_licitare_18.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_18.TabIndex = 136
        Me.label_licitare_18.Text = "0"
        Me.label_licitare_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_18.Visible = False
        '
        'label_scor_17
        '
        Me.label_scor_17.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_17.Location = New System.Drawing.Point(998, 112)
        Me.label_scor_17.Name = "label_scor_17"
        Me.label_scor_17.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_17.TabIndex = 135
        Me.label_scor_17.Text = "xxx"
        Me.label_scor_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_17.Visible = False
        '
        'label_facute_17
        '
        Me.label_facute_17.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_17.Location = New System.Drawing.Point(979, 112)
        Me.label_facute_17.Name = "label_facute_17"
        Me.label_facute_17.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_17.TabIndex = 134
        Me.label_facute_17.Text = "0"
        Me.label_facute_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_17.Visible = False
        '
        'label_licitare_17
        '
        Me.label_licitare_17.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_17.Location = New System.Drawing.Point(960, 112)
        Me.label_licitare_17.Name = "label_licitare_17"
        Me.label_licitare_17.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_17.TabIndex = 133
        Me.label_licitare_17.Text = "0"
        Me.label_licitare_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_17.Visible = False
        '
        'label_scor_16
        '
        Me.label_scor_16.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_16.Location = New System.Drawing.Point(928, 112)
        Me.label_scor_16.Name = "label_scor_16"
        Me.label_scor_16.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_16.TabIndex = 132
        Me.label_scor_16.Text = "xxx"
        Me.label_scor_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_16.Visible = False
        '
        'label_facute_16
        '
        Me.label_facute_16.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_16.Location = New System.Drawing.Point(909, 112)
        Me.label_facute_16.Name = "label_facute_16"
        Me.label_facute_16.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_16.TabIndex = 131
        Me.label_facute_16.Text = "0"
        Me.label_facute_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_16.Visible = False
        '
        'label_licitare_16
        '
        Me.label_licitare_16.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_16.Location = New System.Drawing.Point(890, 112)
        Me.label_licitare_16.Name = "label_licitare_16"
        Me.label_licitare_16.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_16.TabIndex = 130
        Me.label_licitare_16.Text = "0"
        Me.label_licitare_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_16.Visible = False
        '
        'label_scor_15
        '
        Me.label_scor_15.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_15.Location = New System.Drawing.Point(858, 112)
        Me.label_scor_15.Name = "label_scor_15"
        Me.label_scor_15.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_15.TabIndex = 129
        Me.label_scor_15.Text = "xxx"
        Me.label_scor_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_15.Visible = False
        '
        'label_facute_15
        '
        Me.label_facute_15.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_15.Location = New System.Drawing.Point(839, 112)
        Me.label_facute_15.Name = "label_facute_15"
        Me.label_facute_15.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_15.TabIndex = 128
        Me.label_facute_15.Text = "0"
        Me.label_facute_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_15.Visible = False
        '
        'label_licitare_15
        '
        Me.label_licitare_15.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_15.Location = New System.Drawing.Point(820, 112)
        Me.label_licitare_15.Name = "label_licitare_15"
        Me.label_licitare_15.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_15.TabIndex = 127
        Me.label_licitare_15.Text = "0"
        Me.label_licitare_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_15.Visible = False
        '
        'label_scor_14
        '
        Me.label_scor_14.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_14.Location = New System.Drawing.Point(788, 112)
        Me.label_scor_14.Name = "label_scor_14"
        Me.label_scor_14.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_14.TabIndex = 126
        Me.label_scor_14.Text = "xxx"
        Me.label_scor_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_14.Visible = False
        '
        'label_facute_14
        '
        Me.label_facute_14.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_14.Location = New System.Drawing.Point(769, 112)
        Me.label_facute_14.Name = "label_facute_14"
        Me.label_facute_14.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_14.TabIndex = 125
        Me.label_facute_14.Text = "0"
        Me.label_facute_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_14.Visible = False
        '
        'label_licitare_14
        '
        Me.label_licitare_14.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_14.Location = New System.Drawing.Point(750, 112)
        Me.label_licitare_14.Name = "label_licitare_14"
        Me.label_licitare_14.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_14.TabIndex = 124
        Me.label_licitare_14.Text = "0"
        Me.label_licitare_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_14.Visible = False
        '
        'label_joc_3
        '
        Me.label_joc_3.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_3.Location = New System.Drawing.Point(664, 112)
        Me.label_joc_3.Name = "label_joc_3"
        Me.label_joc_3.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_3.TabIndex = 123
        Me.label_joc_3.Text = "1"
        Me.label_joc_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_3.Visible = False
        '
        'label_scor_13
        '
        Me.label_scor_13.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_13.Location = New System.Drawing.Point(721, 112)
        Me.label_scor_13.Name = "label_scor_13"
        Me.label_scor_13.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_13.TabIndex = 122
        Me.label_scor_13.Text = "xxx"
        Me.label_scor_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_13.Visible = False
        '
        'label_facute_13
        '
        Me.label_facute_13.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_13.Location = New System.Drawing.Point(702, 112)
        Me.label_facute_13.Name = "label_facute_13"
        Me.label_facute_13.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_13.TabIndex = 121
        Me.label_facute_13.Text = "0"
        Me.label_facute_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_13.Visible = False
        '
        'label_licitare_13
        '
        Me.label_licitare_13.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_13.Location = New System.Drawing.Point(683, 112)
        Me.label_licitare_13.Name = "label_licitare_13"
        Me.label_licitare_13.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_13.TabIndex = 120
        Me.label_licitare_13.Text = "0"
        Me.label_licitare_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_13.Visible = False
        '
        'label_scor_36
        '
        Me.label_scor_36.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_36.Location = New System.Drawing.Point(1067, 157)
        Me.label_scor_36.Name = "label_scor_36"
        Me.label_scor_36.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_36.TabIndex = 195
        Me.label_scor_36.Text = "xxx"
        Me.label_scor_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_36.Visible = False
        '
        'label_facute_36
        '
        Me.label_facute_36.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_36.Location = New System.Drawing.Point(1048, 157)
        Me.label_facute_36.Name = "label_facute_36"
        Me.label_facute_36.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_36.TabIndex = 194
        Me.label_facute_36.Text = "0"
        Me.label_facute_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_36.Visible = False
        '
        'label_licitare_36
        '
        Me.label_licitare_36.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_36.Location = New System.Drawing.Point(1029, 157)
        Me.label_licitare_36.Name = "label_licitare_36"
        Me.label_licitare_36.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_36.TabIndex = 193
        Me.label_licitare_36.Text = "0"
        Me.label_licitare_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_36.Visible = False
        '
        'label_scor_35
        '
        Me.label_scor_35.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_35.Location = New System.Drawing.Point(998, 157)
        Me.label_scor_35.Name = "label_scor_35"
        Me.label_scor_35.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_35.TabIndex = 192
        Me.label_scor_35.Text = "xxx"
        Me.label_scor_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_35.Visible = False
        '
        'label_facute_35
        '
        Me.label_facute_35.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_35.Location = New System.Drawing.Point(979, 157)
        Me.label_facute_35.Name = "label_facute_35"
        Me.label_facute_35.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_35.TabIndex = 191
        Me.label_facute_35.Text = "0"
        Me.label_facute_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_35.Visible = False
        '
        'label_licitare_35
        '
        Me.label_licitare_35.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_35.Location = New System.Drawing.Point(960, 157)
        Me.label_licitare_35.Name = "label_licitare_35"
        Me.label_licitare_35.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_35.TabIndex = 190
        Me.label_licitare_35.Text = "0"
        Me.label_licitare_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_35.Visible = False
        '
        'label_scor_34
        '
        Me.label_scor_34.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_34.Location = New System.Drawing.Point(928, 157)
        Me.label_scor_34.Name = "label_scor_34"
        Me.label_scor_34.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_34.TabIndex = 189
        Me.label_scor_34.Text = "xxx"
        Me.label_scor_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_34.Visible = False
        '
        'label_facute_34
        '
        Me.label_facute_34.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_34.Location = New System.Drawing.Point(909, 157)
        Me.label_facute_34.Name = "label_facute_34"
        Me.label_facute_34.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_34.TabIndex = 188
        Me.label_facute_34.Text = "0"
        Me.label_facute_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_34.Visible = False
        '
        'label_licitare_34
        '
        Me.label_licitare_34.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_34.Location = New System.Drawing.Point(890, 157)
        Me.label_licitare_34.Name = "label_licitare_34"
        Me.label_licitare_34.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_34.TabIndex = 187
        Me.label_licitare_34.Text = "0"
        Me.label_licitare_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_34.Visible = False
        '
        'label_scor_33
        '
        Me.label_scor_33.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_33.Location = New System.Drawing.Point(858, 157)
        Me.label_scor_33.Name = "label_scor_33"
        Me.label_scor_33.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_33.TabIndex = 186
        Me.label_scor_33.Text = "xxx"
        Me.label_scor_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_33.Visible = False
        '
        'label_facute_33
        '
        Me.label_facute_33.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_33.Location = New System.Drawing.Point(839, 157)
        Me.label_facute_33.Name = "label_facute_33"
        Me.label_facute_33.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_33.TabIndex = 185
        Me.label_facute_33.Text = "0"
        Me.label_facute_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_33.Visible = False
        '
        'label_licitare_33
        '
        Me.label_licitare_33.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_33.Location = New System.Drawing.Point(820, 157)
        Me.label_licitare_33.Name = "label_licitare_33"
        Me.label_licitare_33.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_33.TabIndex = 184
        Me.label_licitare_33.Text = "0"
        Me.label_licitare_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_33.Visible = False
        '
        'label_scor_32
        '
        Me.label_scor_32.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_32.Location = New System.Drawing.Point(788, 157)
        Me.label_scor_32.Name = "label_scor_32"
        Me.label_scor_32.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_32.TabIndex = 183
        Me.label_scor_32.Text = "xxx"
        Me.label_scor_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_32.Visible = False
        '
        'label_facute_32
        '
        Me.label_facute_32.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_32.Location = New System.Drawing.Point(769, 157)
        Me.label_facute_32.Name = "label_facute_32"
        Me.label_facute_32.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_32.TabIndex = 182
        Me.label_facute_32.Text = "0"
        Me.label_facute_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_32.Visible = False
        '
        'label_licitare_32
        '
        Me.label_licitare_32.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_32.Location = New System.Drawing.Point(750, 157)
        Me.label_licitare_32.Name = "label_licitare_32"
        Me.label_licitare_32.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_32.TabIndex = 181
        Me.label_licitare_32.Text = "0"
        Me.label_licitare_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_32.Visible = False
        '
        'label_joc_6
        '
        Me.label_joc_6.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_6.Location = New System.Drawing.Point(664, 157)
        Me.label_joc_6.Name = "label_joc_6"
        Me.label_joc_6.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_6.TabIndex = 180
        Me.label_joc_6.Text = "1"
        Me.label_joc_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_6.Visible = False
        '
        'label_scor_31
        '
        Me.label_scor_31.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_31.Location = New System.Drawing.Point(721, 157)
        Me.label_scor_31.Name = "label_scor_31"
        Me.label_scor_31.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_31.TabIndex = 179
        Me.label_scor_31.Text = "xxx"
        Me.label_scor_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_31.Visible = False
        '
        'label_facute_31
        '
        Me.label_facute_31.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_31.Location = New System.Drawing.Point(702, 157)
        Me.label_facute_31.Name = "label_facute_31"
        Me.label_facute_31.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_31.TabIndex = 178
        Me.label_facute_31.Text = "0"
        Me.label_facute_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_31.Visible = False
        '
        'label_licitare_31
        '
        Me.label_licitare_31.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_31.Location = New System.Drawing.Point(683, 157)
        Me.label_licitare_31.Name = "label_licitare_31"
        Me.label_licitare_31.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_31.TabIndex = 177
        Me.label_licitare_31.Text = "0"
        Me.label_licitare_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_31.Visible = False
        '
        'label_scor_30
        '
        Me.label_scor_30.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_30.Location = New System.Drawing.Point(1067, 143)
        Me.label_scor_30.Name = "label_scor_30"
        Me.label_scor_30.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_30.TabIndex = 176
        Me.label_scor_30.Text = "xxx"
        Me.label_scor_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_30.Visible = False
        '
        'label_facute_30
        '
        Me.label_facute_30.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_30.Location = New System.Drawing.Point(1048, 143)
        Me.label_facute_30.Name = "label_facute_30"
        Me.label_facute_30.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_30.TabIndex = 175
        Me.label_facute_30.Text = "0"
        Me.label_facute_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_30.Visible = False
        '
        'label_licitare_30
        '
        Me.label_licitare_30.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_30.Location = New System.Drawing.Point(1029, 143)
        Me.label_licitare_30.Name = "label_licitare_30"
        Me.label_licitare_30.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_30.TabIndex = 174
        Me.label_licitare_30.Text = "0"
        Me.label_licitare_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_30.Visible = False
        '
        'label_scor_29
        '
        Me.label_scor_29.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_29.Location = New System.Drawing.Point(998, 143)
        Me.label_scor_29.Name = "label_scor_29"
        Me.label_scor_29.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_29.TabIndex = 173
        Me.label_scor_29.Text = "xxx"
        Me.label_scor_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_29.Visible = False
        '
        'label_facute_29
        '
        Me.label_facute_29.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_29.Location = New System.Drawing.Point(979, 143)
        Me.label_facute_29.Name = "label_facute_29"
        Me.label_facute_29.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_29.TabIndex = 172
        Me.label_facute_29.Text = "0"
        Me.label_facute_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_29.Visible = False
        '
        'label_licitare_29
        '
        Me.label_licitare_29.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_29.Location = New System.Drawing.Point(960, 143)
        Me.label_licitare_29.Name = "label_licitare_29"
        Me.label_licitare_29.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_29.TabIndex = 171
        Me.label_licitare_29.Text = "0"
        Me.label_licitare_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_29.Visible = False
        '
        'label_scor_28
        '
        Me.label_scor_28.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_28.Location = New System.Drawing.Point(928, 143)
        Me.label_scor_28.Name = "label_scor_28"
        Me.label_scor_28.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_28.TabIndex = 170
        Me.label_scor_28.Text = "xxx"
        Me.label_scor_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_28.Visible = False
        '
        'label_facute_28
        '
        Me.label_facute_28.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_28.Location = New System.Drawing.Point(909, 143)
        Me.label_facute_28.Name = "label_facute_28"
        Me.label_facute_28.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_28.TabIndex = 169
        Me.label_facute_28.Text = "0"
        Me.label_facute_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_28.Visible = False
        '
        'label_licitare_28
        '
        Me.label_licitare_28.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_28.Location = New System.Drawing.Point(890, 143)
        Me.label_licitare_28.Name = "label_licitare_28"
        Me.label_licitare_28.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_28.TabIndex = 168
        Me.label_licitare_28.Text = "0"
        Me.label_licitare_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_28.Visible = False
        '
        'label_scor_27
        '
        Me.label_scor_27.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_27.Location = New System.Drawing.Point(858, 143)
        Me.label_scor_27.Name = "label_scor_27"
        Me.label_scor_27.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_27.TabIndex = 167
        Me.label_scor_27.Text = "xxx"
        Me.label_scor_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_27.Visible = False
        '
        'label_facute_27
        '
        Me.label_facute_27.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_27.Location = New System.Drawing.Point(839, 143)
        Me.label_facute_27.Name = "label_facute_27"
        Me.label_facute_27.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_27.TabIndex = 166
        Me.label_facute_27.Text = "0"
        Me.label_facute_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_27.Visible = False
        '
        'label_licitare_27
        '
        Me.label_licitare_27.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_27.Location = New System.Drawing.Point(820, 143)
        Me.label_licitare_27.Name = "label_licitare_27"
        Me.label_licitare_27.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_27.TabIndex = 165
        Me.label_licitare_27.Text = "0"
        Me.label_licitare_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_27.Visible = False
        '
        'label_scor_26
        '
        Me.label_scor_26.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_26.Location = New System.Drawing.Point(788, 143)
        Me.label_scor_26.Name = "label_scor_26"
        Me.label_scor_26.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_26.TabIndex = 164
        Me.label_scor_26.Text = "xxx"
        Me.label_scor_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_26.Visible = False
        '
        'label_facute_26
        '
        Me.label_facute_26.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_26.Location = New System.Drawing.Point(769, 143)
        Me.label_facute_26.Name = "label_facute_26"
        Me.label_facute_26.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_26.TabIndex = 163
        Me.label_facute_26.Text = "0"
        Me.label_facute_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_26.Visible = False
        '
        'label_licitare_26
        '
        Me.label_licitare_26.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_26.Location = New System.Drawing.Point(750, 143)
        Me.label_licitare_26.Name = "label_licitare_26"
        Me.label_licitare_26.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_26.TabIndex = 162
        Me.label_licitare_26.Text = "0"
        Me.label_licitare_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_26.Visible = False
        '
        'label_joc_5
        '
        Me.label_joc_5.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_5.Location = New System.Drawing.Point(664, 143)
        Me.label_joc_5.Name = "label_joc_5"
        Me.label_joc_5.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_5.TabIndex = 161
        Me.label_joc_5.Text = "1"
        Me.label_joc_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_5.Visible = False
        '
        'label_scor_25
        '
        Me.label_scor_25.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_25.Location = New System.Drawing.Point(721, 143)
        Me.label_scor_25.Name = "label_scor_25"
        Me.label_scor_25.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_25.TabIndex = 160
        Me.label_scor_25.Text = "xxx"
        Me.label_scor_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_25.Visible = False
        '
        'label_facute_25
        '
        Me.label_facute_25.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_25.Location = New System.Drawing.Point(702, 143)
        Me.label_facute_25.Name = "label_facute_25"
        Me.label_facute_25.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_25.TabIndex = 159
        Me.label_facute_25.Text = "0"
        Me.label_facute_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_25.Visible = False
        '
        'label_licitare_25
        '
        Me.label_licitare_25.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_25.Location = New System.Drawing.Point(683, 143)
        Me.label_licitare_25.Name = "label_licitare_25"
        Me.label_licitare_25.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_25.TabIndex = 158
        Me.label_licitare_25.Text = "0"
        Me.label_licitare_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_25.Visible = False
        '
        'label_scor_42
        '
        Me.label_scor_42.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_42.Location = New System.Drawing.Point(1067, 172)
        Me.label_scor_42.Name = "label_scor_42"
        Me.label_scor_42.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_42.TabIndex = 214
        Me.label_scor_42.Text = "xxx"
        Me.label_scor_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_42.Visible = False
        '
        'label_facute_42
        '
        Me.label_facute_42.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_42.Location = New System.Drawing.Point(1048, 172)
        Me.label_facute_42.Name = "label_facute_42"
        Me.label_facute_42.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_42.TabIndex = 213
        Me.label_facute_42.Text = "0"
        Me.label_facute_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_42.Visible = False
        '
        'label_licitare_42
        '
        Me.label_licitare_42.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_42.Location = New System.Drawing.Point(1029, 172)
        Me.label_licitare_42.Name = "label_licitare_42"
        Me.label_licitare_42.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_42.TabIndex = 212
        Me.label_licitare_42.Text = "0"
        Me.label_licitare_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_42.Visible = False
        '
        'label_scor_41
        '
        Me.label_scor_41.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_41.Location = New System.Drawing.Point(998, 172)
        Me.label_scor_41.Name = "label_scor_41"
        Me.label_scor_41.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_41.TabIndex = 211
        Me.label_scor_41.Text = "xxx"
        Me.label_scor_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_41.Visible = False
        '
        'label_facute_41
        '
        Me.label_facute_41.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_41.Location = New System.Drawing.Point(979, 172)
        Me.label_facute_41.Name = "label_facute_41"
        Me.label_facute_41.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_41.TabIndex = 210
        Me.label_facute_41.Text = "0"
        Me.label_facute_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_41.Visible = False
        '
        'label_licitare_41
        '
        Me.label_licitare_41.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_41.Location = New System.Drawing.Point(960, 172)
        Me.label_licitare_41.Name = "label_licitare_41"
        Me.label_licitare_41.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_41.TabIndex = 209
        Me.label_licitare_41.Text = "0"
        Me.label_licitare_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_41.Visible = False
        '
        'label_scor_40
        '
        Me.label_scor_40.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_40.Location = New System.Drawing.Point(928, 172)
        Me.label_scor_40.Name = "label_scor_40"
        Me.label_scor_40.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_40.TabIndex = 208
        Me.label_scor_40.Text = "xxx"
        Me.label_scor_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_40.Visible = False
        '
        'label_facute_40
        '
        Me.label_facute_40.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_40.Location = New System.Drawing.Point(909, 172)
        Me.label_facute_40.Name = "label_facute_40"
        Me.label_facute_40.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_40.TabIndex = 207
        Me.label_facute_40.Text = "0"
        Me.label_facute_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_40.Visible = False
        '
        'label_licitare_40
        '
        Me.label_licitare_40.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_40.Location = New System.Drawing.Point(890, 172)
        Me.label_licitare_40.Name = "label_licitare_40"
        Me.label_licitare_40.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_40.TabIndex = 206
        Me.label_licitare_40.Text = "0"
        Me.label_licitare_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_40.Visible = False
        '
        'label_scor_39
        '
        Me.label_scor_39.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_39.Location = New System.Drawing.Point(858, 172)
        Me.label_scor_39.Name = "label_scor_39"
        Me.label_scor_39.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_39.TabIndex = 205
        Me.label_scor_39.Text = "xxx"
        Me.label_scor_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_39.Visible = False
        '
        'label_facute_39
        '
        Me.label_facute_39.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_39.Location = New System.Drawing.Point(839, 172)
        Me.label_facute_39.Name = "label_facute_39"
        Me.label_facute_39.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_39.TabIndex = 204
        Me.label_facute_39.Text = "0"
        Me.label_facute_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_39.Visible = False
        '
        'label_licitare_39
        '
        Me.label_licitare_39.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_39.Location = New System.Drawing.Point(820, 172)
        Me.label_licitare_39.Name = "label_licitare_39"
        Me.label_licitare_39.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_39.TabIndex = 203
        Me.label_licitare_39.Text = "0"
        Me.label_licitare_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_39.Visible = False
        '
        'label_scor_38
        '
        Me.label_scor_38.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_38.Location = New System.Drawing.Point(788, 172)
        Me.label_scor_38.Name = "label_scor_38"
        Me.label_scor_38.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_38.TabIndex = 202
        Me.label_scor_38.Text = "xxx"
        Me.label_scor_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_38.Visible = False
        '
        'label_facute_38
        '
        Me.label_facute_38.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_38.Location = New System.Drawing.Point(769, 172)
        Me.label_facute_38.Name = "label_facute_38"
        Me.label_facute_38.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_38.TabIndex = 201
        Me.label_facute_38.Text = "0"
        Me.label_facute_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_38.Visible = False
        '
        'label_licitare_38
        '
        Me.label_licitare_38.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_38.Location = New System.Drawing.Point(750, 172)
        Me.label_licitare_38.Name = "label_licitare_38"
        Me.label_licitare_38.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_38.TabIndex = 200
        Me.label_licitare_38.Text = "0"
        Me.label_licitare_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_38.Visible = False
        '
        'label_joc_7
        '
        Me.label_joc_7.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_7.Location = New System.Drawing.Point(664, 172)
        Me.label_joc_7.Name = "label_joc_7"
        Me.label_joc_7.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_7.TabIndex = 199
        Me.label_joc_7.Text = "1"
        Me.label_joc_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_7.Visible = False
        '
        'label_scor_37
        '
        Me.label_scor_37.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_37.Location = New System.Drawing.Point(721, 172)
        Me.label_scor_37.Name = "label_scor_37"
        Me.label_scor_37.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_37.TabIndex = 198
        Me.label_scor_37.Text = "xxx"
        Me.label_scor_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_37.Visible = False
        '
        'label_facute_37
        '
        Me.label_facute_37.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_37.Location = New System.Drawing.Point(702, 172)
        Me.label_facute_37.Name = "label_facute_37"
        Me.label_facute_37.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_37.TabIndex = 197
        Me.label_facute_37.Text = "0"
        Me.label_facute_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_37.Visible = False
    End Sub
End Class
