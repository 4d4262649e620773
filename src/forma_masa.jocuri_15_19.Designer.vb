Partial Class forma_masa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.label_joc_19.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_19.Location = New System.Drawing.Point(664, 353)
        Me.label_joc_19.Name = "label_joc_19"
        Me.label_joc_19.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_19.TabIndex = 899
        Me.label_joc_19.Text = "1"
        Me.label_joc_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_19.Visible = False
        '
        'label_scor_109
        '
        Me.label_scor_109.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_109.Location = New System.Drawing.Point(721, 353)
        Me.label_scor_109.Name = "label_scor_109"
        Me.label_scor_109.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_109.TabIndex = 898
        Me.label_scor_109.Text = "xxx"
        Me.label_scor_109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_109.Visible = False
        '
        'label_facute_109
        '
        Me.label_facute_109.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_109.Location = New System.Drawing.Point(702, 353)
        Me.label_facute_109.Name = "label_facute_109"
        Me.label_facute_109.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_109.TabIndex = 897
        Me.label_facute_109.Text = "0"
        Me.label_facute_109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_109.Visible = False
        '
        'label_licitare_109
        '
        Me.label_licitare_109.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_109.Location = New System.Drawing.Point(683, 353)
        Me.label_licitare_109.Name = "label_licitare_109"
        Me.label_licitare_109.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_109.TabIndex = 896
        Me.label_licitare_109.Text = "0"
        Me.label_licitare_109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_109.Visible = False
        '
        'label_scor_108
        '
        Me.label_scor_108.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_108.Location = New System.Drawing.Point(1067, 337)
        Me.label_scor_108.Name = "label_scor_108"
        Me.label_scor_108.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_108.TabIndex = 895
        Me.label_scor_108.Text = "xxx"
        Me.label_scor_108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_108.Visible = False
        '
        'label_facute_108
        '
        Me.label_facute_108.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_108.Location = New System.Drawing.Point(1048, 337)
        Me.label_facute_108.Name = "label_facute_108"
        Me.label_facute_108.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_108.TabIndex = 894
        Me.label_facute_108.Text = "0"
        Me.label_facute_108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_108.Visible = False
        '
        'label_licitare_108
        '
        Me.label_licitare_108.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_108.Location = New System.Drawing.Point(1029, 337)
        Me.label_licitare_108.Name = "label_licitare_108"
        Me.label_licitare_108.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_108.TabIndex = 893
        Me.label_licitare_108.Text = "0"
        Me.label_licitare_108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_108.Visible = False
        '
        'label_scor_107
        '
        Me.label_scor_107.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_107.Location = New System.Drawing.Point(998, 337)
        Me.label_scor_107.Name = "label_scor_107"
        Me.label_scor_107.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_107.TabIndex = 892
        Me.label_scor_107.Text = "xxx"
        Me.label_scor_107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_107.Visible = False
        '
        'label_facute_107
        '
        Me.label_facute_107.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_107.Location = New System.Drawing.Point(979, 337)
        Me.label_facute_107.Name = "label_facute_107"
        Me.label_facute_107.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_107.TabIndex = 891
        Me.label_facute_107.Text = "0"
        Me.label_facute_107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_107.Visible = False
        '
        'label_licitare_107
        '
        Me.label_licitare_107.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_107.Location = New System.Drawing.Point(960, 337)
        Me.label_licitare_107.Name = "label_licitare_107"
        Me.label_licitare_107.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_107.TabIndex = 890
        Me.label_licitare_107.Text = "0"
        Me.label_licitare_107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_107.Visible = False
        '
        'label_scor_106
        '
        Me.label_scor_106.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_106.Location = New System.Drawing.Point(928, 337)
        Me.label_scor_106.Name = "label_scor_106"
        Me.label_scor_106.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_106.TabIndex = 889
        Me.label_scor_106.Text = "xxx"
        Me.label_scor_106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_106.Visible = False
        '
        'label_facute_106
        '
        Me.label_facute_106.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_106.Location = New System.Drawing.Point(909, 337)
        Me.label_facute_106.Name = "label_facute_106"
        Me.label_facute_106.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_106.TabIndex = 888
        Me.label_facute_106.Text = "0"
        Me.label_facute_106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_106.Visible = False
        '
        'label_licitare_106
        '
        Me.label_licitare_106.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_106.Location = New System.Drawing.Point(890, 337)
        Me.label_licitare_106.Name = "label_licitare_106"
        Me.label_licitare_106.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_106.TabIndex = 887
        Me.label_licitare_106.Text = "0"
        Me.label_licitare_106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_106.Visible = False
        '
        'label_scor_105
        '
        Me.label_scor_105.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_105.Location = New System.Drawing.Point(858, 337)
        Me.label_scor_105.Name = "label_scor_105"
        Me.label_scor_105.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_105.TabIndex = 886
        Me.label_scor_105.Text = "xxx"
        Me.label_scor_105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_105.Visible = False
        '
        'label_facute_105
        '
        Me.label_facute_105.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_105.Location = New System.Drawing.Point(839, 337)
        Me.label_facute_105.Name = "label_facute_105"
        Me.label_facute_105.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_105.TabIndex = 885
        Me.label_facute_105.Text = "0"
        Me.label_facute_105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_105.Visible = False
        '
        'label_licitare_105
        '
        Me.label_licitare_105.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_105.Location = New System.Drawing.Point(820, 337)
        Me.label_licitare_105.Name = "label_licitare_105"
        Me.label_licitare_105.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_105.TabIndex = 884
        Me.label_licitare_105.Text = "0"
        Me.label_licitare_105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_105.Visible = False
        '
        'label_scor_104
        '
        Me.label_scor_104.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_104.Location = New System.Drawing.Point(788, 337)
        Me.label_scor_104.Name = "label_scor_104"
        Me.label_scor_104.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_104.TabIndex = 883
        Me.label_scor_104.Text = "xxx"
        Me.label_scor_104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_104.Visible = False
        '
        'label_facute_104
        '
        Me.label_facute_104.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_104.Location = New System.Drawing.Point(769, 337)
        Me.label_facute_104.Name = "label_facute_104"
        Me.label_facute_104.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_104.TabIndex = 882
        Me.label_facute_104.Text = "0"
        Me.label_facute_104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_104.Visible = False
        '
        'label_licitare_104
        '
        Me.label_licitare_104.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_104.Location = New System.Drawing.Point(750, 337)
        Me.label_licitare_104.Name = "label_licitare_104"
        Me.label_licitare_104.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_104.TabIndex = 881
        Me.label_licitare_104.Text = "0"
        Me.label_licitare_104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_104.Visible = False
        '
        'label_joc_18
        '
        Me.label_joc_18.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_18.Location = New System.Drawing.Point(664, 337)
        Me.label_joc_18.Name = "label_joc_18"
        Me.label_joc_18.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_18.TabIndex = 880
        Me.label_joc_18.Text = "1"
        Me.label_joc_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_18.Visible = False
        '
        'label_scor_103
        '
        Me.label_scor_103.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_103.Location = New System.Drawing.Point(721, 337)
        Me.label_scor_103.Name = "label_scor_103"
        Me.label_scor_103.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_103.TabIndex = 879
        Me.label_scor_103.Text = "xxx"
        Me.label_scor_103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_103.Visible = False
        '
        'label_facute_103
        '
        Me.label_facute_103.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_103.Location = New System.Drawing.Point(702, 337)
        Me.label_facute_103.Name = "label_facute_103"
        Me.label_facute_103.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_103.TabIndex = 878
        Me.label_facute_103.Text = "0"
        Me.label_facute_103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_103.Visible = False
        '
        'label_licitare_103
        '
        Me.label_licitare_103.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_103.Location = New System.Drawing.Point(683, 337)
        Me.label_licitare_103.Name = "label_licitare_103"
        Me.label_licitare_103.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_103.TabIndex = 877
        Me.label_licitare_103.Text = "0"
        Me.label_licitare_103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_103.Visible = False
        '
        'label_scor_102
        '
        Me.label_scor_102.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_102.Location = New System.Drawing.Point(1067, 322)
        Me.label_scor_102.Name = "label_scor_102"
        Me.label_scor_102.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_102.TabIndex = 876
        Me.label_scor_102.Text = "xxx"
        Me.label_scor_102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_102.Visible = False
        '
        'label_facute_102
        '
        Me.label_facute_102.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_102.Location = New System.Drawing.Point(1048, 322)
        Me.label_facute_102.Name = "label_facute_102"
        Me.label_facute_102.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_102.TabIndex = 875
        Me.label_facute_102.Text = "0"
        Me.label_facute_102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_102.Visible = False
        '
        'label_licitare_102
        '
        Me.label_licitare_102.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_102.Location = New System.Drawing.Point(1029, 322)
        Me.label_licitare_102.Name = "label_licitare_102"
        Me.label_licitare_102.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_102.TabIndex = 874
        Me.label_licitare_102.Text = "0"
        Me.label_licitare_102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_102.Visible = False
        '
        'label_scor_101
        '
        Me.label_scor_101.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_101.Location = New System.Drawing.Point(998, 322)
        Me.label_scor_101.Name = "label_scor_101"
        Me.label_scor_101.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_101.TabIndex = 873
        Me.label_scor_101.Text = "xxx"
        Me.label_scor_101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_101.Visible = False
        '
        'label_facute_101
        '
        Me.label_facute_101.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_101.Location = New System.Drawing.Point(979, 322)
        Me.label_facute_101.Name = "label_facute_101"
        Me.label_facute_101.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_101.TabIndex = 872
        Me.label_facute_101.Text = "0"
        Me.label_facute_101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_101.Visible = False
        '
        'label_licitare_101
        '
        Me.label_licitare_101.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_101.Location = New System.Drawing.Point(960, 322)
        Me.label_licitare_101.Name = "label_licitare_101"
        Me.label_licitare_101.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_101.TabIndex = 871
        Me.label_licitare_101.Text = "0"
        Me.label_licitare_101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_101.Visible = False
        '
        'label_scor_100
        '
        Me.label_scor_100.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_100.Location = New System.Drawing.Point(928, 322)
        Me.label_scor_100.Name = "label_scor_100"
        Me.label_scor_100.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_100.TabIndex = 870
        Me.label_scor_100.Text = "xxx"
        Me.label_scor_100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_100.Visible = False
        '
        'label_facute_100
        '
        Me.label_facute_100.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_100.Location = New System.Drawing.Point(909, 322)
        Me.label_facute_100.Name = "label_facute_100"
        Me.label_facute_100.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_100.TabIndex = 869
        Me.label_facute_100.Text = "0"
        Me.label_facute_100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_100.Visible = False
        '
        'label_licitare_100
        '
        Me.label_licitare_100.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_100.Location = New System.Drawing.Point(890, 322)
        Me.label_licitare_100.Name = "label_licitare_100"
        Me.label_licitare_100.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_100.TabIndex = 868
        Me.label_licitare_100.Text = "0"
        Me.label_licitare_100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_100.Visible = False
        '
        'label_scor_99
        '
        Me.label_scor_99.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_99.Location = New System.Drawing.Point(858, 322)
        Me.label_scor_99.Name = "label_scor_99"
        Me.label_scor_99.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_99.TabIndex = 867
        Me.label_scor_99.Text = "xxx"
        Me.label_scor_99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_99.Visible = False
        '
        'label_facute_99
        '
        Me.label_facute_99.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_99.Location = New System.Drawing.Point(839, 322)
        Me.label_facute_99.Name = "label_facute_99"
        Me.label_facute_99.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_99.TabIndex = 866
        Me.label_facute_99.Text = "0"
        Me.label_facute_99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_99.Visible = False
        '
        'label_licitare_99
        '
        Me.label_licitare_99.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_99.Location = New System.Drawing.Point(820, 322)
        Me.label_licitare_99.Name = "label_licitare_99"
        Me.label_licitare_99.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_99.TabIndex = 865
        Me.label_licitare_99.Text = "0"
        Me.label_licitare_99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_99.Visible = False
        '
        'label_scor_98
        '
        Me.label_scor_98.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_98.Location = New System.Drawing.Point(788, 322)
        Me.label_scor_98.Name = "label_scor_98"
        Me.label_scor_98.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_98.TabIndex = 864
        Me.label_scor_98.Text = "xxx"
        Me.label_scor_98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_98.Visible = False
        '
        'label_facute_98
        '
        Me.label_facute_98.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_98.Location = New System.Drawing.Point(769, 322)
        Me.label_facute_98.Name = "label_facute_98"
        Me.label_facute_98.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_98.TabIndex = 863
        Me.label_facute_98.Text = "0"
        Me.label_facute_98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_98.Visible = False
        '
        'label_licitare_98
        '
        Me.label_licitare_98.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_98.Location = New System.Drawing.Point(750, 322)
        Me.label_licitare_98.Name = "label_licitare_98"
        Me.label_licitare_98.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_98.TabIndex = 862
        Me.label_licitare_98.Text = "0"
        Me.label_licitare_98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_98.Visible = False
        '
        'label_joc_17
        '
        Me.label_joc_17.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_17.Location = New System.Drawing.Point(664, 322)
        Me.label_joc_17.Name = "label_joc_17"
        Me.label_joc_17.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_17.TabIndex = 861
        Me.label_joc_17.Text = "1"
        Me.label_joc_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_17.Visible = False
        '
        'label_scor_97
        '
        Me.label_scor_97.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_97.Location = New System.Drawing.Point(721, 322)
        Me.label_scor_97.Name = "label_scor_97"
        Me.label_scor_97.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_97.TabIndex = 860
        Me.label_scor_97.Text = "xxx"
        Me.label_scor_97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_97.Visible = False
        '
        'label_facute_97
        '
        Me.label_facute_97.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_97.Location = New System.Drawing.Point(702, 322)
        Me.label_facute_97.Name = "label_facute_97"
        Me.label_facute_97.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_97.TabIndex = 859
        Me.label_facute_97.Text = "0"
        Me.label_facute_97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_97.Visible = False
        '
        'label_licitare_97
        '
        Me.label_licitare_97.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_97.Location = New System.Drawing.Point(683, 322)
        Me.label_licitare_97.Name = "label_licitare_97"
        Me.label_licitare_97.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_97.TabIndex = 858
        Me.label_licitare_97.Text = "0"
        Me.label_licitare_97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_97.Visible = False
        '
        'label_scor_96
        '
        Me.label_scor_96.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_96.Location = New System.Drawing.Point(1067, 307)
        Me.label_scor_96.Name = "label_scor_96"
        Me.label_scor_96.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_96.TabIndex = 857
        Me.label_scor_96.Text = "xxx"
        Me.label_scor_96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_96.Visible = False
        '
        'label_facute_96
        '
        Me.label_facute_96.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_96.Location = New System.Drawing.Point(1048, 307)
        Me.label_facute_96.Name = "label_facute_96"
        Me.label_facute_96.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_96.TabIndex = 856
        Me.label_facute_96.Text = "0"
        Me.label_facute_96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_96.Visible = False
        '
        'label_licitare_96
        '
        Me.label_licitare_96.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_96.Location = New System.Drawing.Point(1029, 307)
        Me.label_licitare_96.Name = "label_licitare_96"
        Me.label_licitare_96.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_96.TabIndex = 855
        Me.label_licitare_96.Text = "0"
        Me.label_licitare_96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_96.Visible = False
        '
        'label_scor_95
        '
        Me.label_scor_95.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_95.Location = New System.Drawing.Point(998, 307)
        Me.label_scor_95.Name = "label_scor_95"
        Me.label_scor_95.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_95.TabIndex = 854
        Me.label_scor_95.Text = "xxx"
        Me.label_scor_95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_95.Visible = False
        '
        'label_facute_95
        '
        Me.label_facute_95.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_95.Location = New System.Drawing.Point(979, 307)
        Me.label_facute_95.Name = "label_facute_95"
        Me.label_facute_95.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_95.TabIndex = 853
        Me.label_facute_95.Text = "0"
        Me.label_facute_95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_95.Visible = False
        '
        'label_licitare_95
        '
        Me.label_licitare_95.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_95.Location = New System.Drawing.Point(960, 307)
        Me.label_licitare_95.Name = "label_licitare_95"
        Me.label_licitare_95.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_95.TabIndex = 852
        Me.label_licitare_95.Text = "0"
        Me.label_licitare_95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_95.Visible = False
        '
        'label_scor_94
        '
        Me.label_scor_94.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_94.Location = New System.Drawing.Point(928, 307)
        Me.label_scor_94.Name = "label_scor_94"
        Me.label_scor_94.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_94.TabIndex = 851
        Me.label_scor_94.Text = "xxx"
        Me.label_scor_94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_94.Visible = False
        '
        'label_facute_94
        '
        Me.label_facute_94.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_94.Location = New System.Drawing.Point(909, 307)
        Me.label_facute_94.Name = "label_facute_94"
        Me.label_facute_94.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_94.TabIndex = 850
        Me.label_facute_94.Text = "0"
        Me.label_facute_94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_94.Visible = False
        '
        'label_licitare_94
        '
        Me.label_licitare_94.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_94.Location = New System.Drawing.Point(890, 307)
        Me.label_licitare_94.Name = "label_licitare_94"
        Me.label_licitare_94.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_94.TabIndex = 849
        Me.label_licitare_94.Text = "0"
        Me.label_licitare_94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_94.Visible = False
        '
        'label_scor_93
        '
        Me.label_scor_93.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_93.Location = New System.Drawing.Point(858, 307)
        Me.label_scor_93.Name = "label_scor_93"
        Me.label_scor_93.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_93.TabIndex = 848
        Me.label_scor_93.Text = "xxx"
        Me.label_scor_93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_93.Visible = False
        '
        'label_facute_93
        '
        Me.label_facute_93.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_93.Location = New System.Drawing.Point(839, 307)
        Me.label_facute_93.Name = "label_facute_93"
        Me.label_facute_93.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_93.TabIndex = 847
        Me.label_facute_93.Text = "0"
        Me.label_facute_93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_93.Visible = False
        '
        'label_licitare_93
        '
        Me.label_licitare_93.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_93.Location = New System.Drawing.Point(820, 307)
        Me.label_licitare_93.Name = "label_licitare_93"
        Me.label_licitare_93.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_93.TabIndex = 846
        Me.label_licitare_93.Text = "0"
        Me.label_licitare_93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_93.Visible = False
        '
        'label_scor_92
        '
        Me.label_scor_92.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_92.Location = New System.Drawing.Point(788, 307)
        Me.label_scor_92.Name = "label_scor_92"
        Me.label_scor_92.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_92.TabIndex = 845
        Me.label_scor_92.Text = "xxx"
        Me.label_scor_92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_92.Visible = False
        '
        'label_facute_92
        '
        Me.label_facute_92.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_92.Location = New System.Drawing.Point(769, 307)
        Me.label_facute_92.Name = "label_facute_92"
        Me.label_facute_92.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_92.TabIndex = 844
        Me.label_facute_92.Text = "0"
        Me.label_facute_92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_92.Visible = False
        '
        'label_licitare_92
        '
        Me.label_licitare_92.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_92.Location = New System.Drawing.Point(750, 307)
        Me.label_licitare_92.Name = "label_licitare_92"
        Me.label_licitare_92.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_92.TabIndex = 843
        Me.label_licitare_92.Text = "0"
        Me.label_licitare_92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_92.Visible = False
        '
        'label_joc_16
        '
        Me.label_joc_16.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_16.Location = New System.Drawing.Point(664, 307)
        Me.label_joc_16.Name = "label_joc_16"
        Me.label_joc_16.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_16.TabIndex = 842
        Me.label_joc_16.Text = "1"
        Me.label_joc_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_16.Visible = False
        '
        'label_scor_91
        '
        Me.label_scor_91.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_91.Location = New System.Drawing.Point(721, 307)
        Me.label_scor_91.Name = "label_scor_91"
        Me.label_scor_91.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_91.TabIndex = 841
        Me.label_scor_91.Text = "xxx"
        Me.label_scor_91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_91.Visible = False
        '
        'label_facute_91
        '
        Me.label_facute_91.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_91.Location = New System.Drawing.Point(702, 307)
        Me.label_facute_91.Name = "label_facute_91"
        Me.label_facute_91.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_91.TabIndex = 840
        Me.label_facute_91.Text = "0"
        Me.label_facute_91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_91.Visible = False
        '
        'label_licitare_91
        '
        Me.label_licitare_91.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_91.Location = New System.Drawing.Point(683, 307)
        Me.label_licitare_91.Name = "label_licitare_91"
        Me.label_licitare_91.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_91.TabIndex = 839
        Me.label_licitare_91.Text = "0"
        Me.label_licitare_91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_91.Visible = False
        '
        'label_scor_90
        '
        Me.label_scor_90.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_90.Location = New System.Drawing.Point(1067, 292)
        Me.label_scor_90.Name = "label_scor_90"
        Me.label_scor_90.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_90.TabIndex = 838
        Me.label_scor_90.Text = "xxx"
        Me.label_scor_90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_90.Visible = False
        '
        'label_facute_90
        '
        Me.label_facute_90.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_90.Location = New System.Drawing.Point(1048, 292)
        Me.label_facute_90.Name = "label_facute_90"
        Me.label_facute_90.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_90.TabIndex = 837
        Me.label_facute_90.Text = "0"
        Me.label_facute_90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_90.Visible = False
        '
        'label_licitare_90
        '
        Me.label_licitare_90.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_90.Location = New System.Drawing.Point(1029, 292)
        Me.label_licitare_90.Name = "label_licitare_90"
        Me.label_licitare_90.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_90.TabIndex = 836
        Me.label_licitare_90.Text = "0"
        Me.label_licitare_90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_90.Visible = False
        '
        'label_scor_89
        '
        Me.label_scor_89.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_89.Location = New System.Drawing.Point(998, 292)
        Me.label_scor_89.Name = "label_scor_89"
        Me.label_scor_89.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_89.TabIndex = 835
        Me.label_scor_89.Text = "xxx"
        Me.label_scor_89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_89.Visible = False
        '
        'label_facute_89
        '
        Me.label_facute_89.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_89.Location = New System.Drawing.Point(979, 292)
        Me.label_facute_89.Name = "label_facute_89"
        Me.label_facute_89.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_89.TabIndex = 834
        Me.label_facute_89.Text = "0"
        Me.label_facute_89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_89.Visible = False
        '
        'label_licitare_89
        '
        Me.label_licitare_89.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_89.Location = New System.Drawing.Point(960, 292)
        Me.label_licitare_89.Name = "label_licitare_89"
        Me.label_licitare_89.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_89.TabIndex = 833
        Me.label_licitare_89.Text = "0"
        Me.label_licitare_89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_89.Visible = False
        '
        'label_scor_88
        '
        Me.label_scor_88.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_88.Location = New System.Drawing.Point(928, 292)
        Me.label_scor_88.Name = "label_scor_88"
        Me.label_scor_88.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_88.TabIndex = 832
        Me.label_scor_88.Text = "xxx"
        Me.label_scor_88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_88.Visible = False
        '
        'label_facute_88
        '
        Me.label_facute_88.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_88.Location = New System.Drawing.Point(909, 292)
        Me.label_facute_88.Name = "label_facute_88"
        Me.label_facute_88.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_88.TabIndex = 831
        Me.label_facute_88.Text = "0"
        Me.label_facute_88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_88.Visible = False
        '
        'label_licitare_88
        '
        Me.label_licitare_88.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_88.Location = New System.Drawing.Point(890, 292)
        Me.label_licitare_88.Name = "label_licitare_88"
        Me.label_licitare_88.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_88.TabIndex = 830
        Me.label_licitare_88.Text = "0"
        Me.label_licitare_88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_88.Visible = False
        '
        'label_scor_87
        '
        Me.label_scor_87.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_87.Location = New System.Drawing.Point(858, 292)
        Me.label_scor_87.Name = "label_scor_87"
        Me.label_scor_87.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_87.TabIndex = 829
        Me.label_scor_87.Text = "xxx"
        Me.label_scor_87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_87.Visible = False
        '
        'label_facute_87
        '
        Me.label_facute_87.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_87.Location = New System.Drawing.Point(839, 292)
        Me.label_facute_87.Name = "label_facute_87"
        Me.label_facute_87.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_87.TabIndex = 828
        Me.label_facute_87.Text = "0"
        Me.label_facute_87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_87.Visible = False
        '
        'label_licitare_87
        '
        Me.label_licitare_87.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_87.Location = New System.Drawing.Point(820, 292)
        Me.label_licitare_87.Name = "label_licitare_87"
        Me.label_licitare_87.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_87.TabIndex = 827
        Me.label_licitare_87.Text = "0"
        Me.label_licitare_87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_87.Visible = False
        '
        'label_scor_86
        '
        Me.label_scor_86.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_86.Location = New System.Drawing.Point(788, 292)
        Me.label_scor_86.Name = "label_scor_86"
        Me.label_scor_86.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_86.TabIndex = 826
        Me.label_scor_86.Text = "xxx"
        Me.label_scor_86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_86.Visible = False
        '
        'label_facute_86
        '
        Me.label_facute_86.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_86.Location = New System.Drawing.Point(769, 292)
        Me.label_facute_86.Name = "label_facute_86"
        Me.label_facute_86.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_86.TabIndex = 825
        Me.label_facute_86.Text = "0"
        Me.label_facute_86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_86.Visible = False
        '
        'label_licitare_86
        '
        Me.label_licitare_86.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_86.Location = New System.Drawing.Point(750, 292)
        Me.label_licitare_86.Name = "label_licitare_86"
        Me.label_licitare_86.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_86.TabIndex = 824
        Me.label_licitare_86.Text = "0"
        Me.label_licitare_86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_86.Visible = False
        '
        'label_joc_15
        '
        Me.label_joc_15.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_15.Location = New System.Drawing.Point(664, 292)
        Me.label_joc_15.Name = "label_joc_15"
        Me.label_joc_15.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_15.TabIndex = 823
        Me.label_joc_15.Text = "1"
        Me.label_joc_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_15.Visible = False
        '
        'label_scor_85
        '
        Me.label_scor_85.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_85.Location = New System.Drawing.Point(721, 292)
        Me.label_scor_85.Name = "label_scor_85"
        Me.label_scor_85.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_85.TabIndex = 822
        Me.label_scor_85.Text = "xxx"
        Me.label_scor_85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_85.Visible = False
        '
        'label_facute_85
        '
        Me.label_facute_85.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_85.Location = New System.Drawing.Point(702, 292)
        Me.label_facute_85.Name = "label_facute_85"
        Me.label_facute_85.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_85.TabIndex = 821
        Me.label_facute_85.Text = "0"
        Me.label_facute_85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_85.Visible = False
        '
        'label_licitare_85
        '
        Me.label_licitare_85.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_85.Location = New System.Drawing.Point(683, 292)
        Me.label_licitare_85.Name = "label_licitare_85"
        Me.label_licitare_85.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_85.TabIndex = 820
        Me.label_licitare_85.Text = "0"
        Me.label_licitare_85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_85.Visible = False
        '
        'label_scor_180
        '
        Me.label_scor_180.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_180.Location = New System.Drawing.Point(1067, 517)
        Me.label_scor_180.Name = "label_scor_180"
        Me.label_scor_180.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_180.TabIndex = 1139
        Me.label_scor_180.Text = "xxx"
        Me.label_scor_180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_180.Visible = False
        '
        'label_facute_180
        '
        Me.label_facute_180.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_180.Location = New System.Drawing.Point(1048, 517)
        Me.label_facute_180.Name = "label_facute_180"
        Me.label_facute_180.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_180.TabIndex = 1138
        Me.label_facute_180.Text = "0"
        Me.label_facute_180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_180.Visible = False
        '
        'label_licitare_180
        '
        Me.label_licitare_180.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_180.Location = New System.Drawing.Point(1029, 517)
        Me.label_licitare_180.Name = "label_licitare_180"
        Me.label_licitare_180.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_180.TabIndex = 1137
        Me.label_licitare_180.Text = "0"
        Me.label_licitare_180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_180.Visible = False
        '
        'label_scor_179
        '
        Me.label_scor_179.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_179.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_179.Location = New System.Drawing.Point(998, 517)
        Me.label_scor_179.Name = "label_scor_179"
        Me.label_scor_179.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_179.TabIndex = 1136
        Me.label_scor_179.Text = "xxx"
        Me.label_scor_179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_179.Visible = False
        '
        'label_facute_179
        '
        Me.label_facute_179.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_179.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_179.Location = New System.Drawing.Point(979, 517)
        Me.label_facute_179.Name = "label_facute_179"
        Me.label_facute_179.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_179.TabIndex = 1135
    End Sub

End Class
