Partial Class forma_masa
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'label_licitare_64
        '
        Me.label_licitare_64.Name = "label_licitare_64"
        Me.label_licitare_64.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_64.TabIndex = 746
        Me.label_licitare_64.Text = "0"
        Me.label_licitare_64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_64.Visible = False
        '
        'label_scor_63
        '
        Me.label_scor_63.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_63.Location = New System.Drawing.Point(858, 232)
        Me.label_scor_63.Name = "label_scor_63"
        Me.label_scor_63.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_63.TabIndex = 745
        Me.label_scor_63.Text = "xxx"
        Me.label_scor_63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_63.Visible = False
        '
        'label_facute_63
        '
        Me.label_facute_63.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_63.Location = New System.Drawing.Point(839, 232)
        Me.label_facute_63.Name = "label_facute_63"
        Me.label_facute_63.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_63.TabIndex = 744
        Me.label_facute_63.Text = "0"
        Me.label_facute_63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_63.Visible = False
        '
        'label_licitare_63
        '
        Me.label_licitare_63.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_63.Location = New System.Drawing.Point(820, 232)
        Me.label_licitare_63.Name = "label_licitare_63"
        Me.label_licitare_63.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_63.TabIndex = 743
        Me.label_licitare_63.Text = "0"
        Me.label_licitare_63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_63.Visible = False
        '
        'label_scor_62
        '
        Me.label_scor_62.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_62.Location = New System.Drawing.Point(788, 232)
        Me.label_scor_62.Name = "label_scor_62"
        Me.label_scor_62.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_62.TabIndex = 742
        Me.label_scor_62.Text = "xxx"
        Me.label_scor_62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_62.Visible = False
        '
        'label_facute_62
        '
        Me.label_facute_62.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_62.Location = New System.Drawing.Point(769, 232)
        Me.label_facute_62.Name = "label_facute_62"
        Me.label_facute_62.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_62.TabIndex = 741
        Me.label_facute_62.Text = "0"
        Me.label_facute_62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_62.Visible = False
        '
        'label_licitare_62
        '
        Me.label_licitare_62.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_62.Location = New System.Drawing.Point(750, 232)
        Me.label_licitare_62.Name = "label_licitare_62"
        Me.label_licitare_62.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_62.TabIndex = 740
        Me.label_licitare_62.Text = "0"
        Me.label_licitare_62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_62.Visible = False
        '
        'label_joc_11
        '
        Me.label_joc_11.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_11.Location = New System.Drawing.Point(664, 232)
        Me.label_joc_11.Name = "label_joc_11"
        Me.label_joc_11.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_11.TabIndex = 739
        Me.label_joc_11.Text = "1"
        Me.label_joc_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_11.Visible = False
        '
        'label_scor_61
        '
        Me.label_scor_61.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_61.Location = New System.Drawing.Point(721, 232)
        Me.label_scor_61.Name = "label_scor_61"
        Me.label_scor_61.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_61.TabIndex = 738
        Me.label_scor_61.Text = "xxx"
        Me.label_scor_61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_61.Visible = False
        '
        'label_facute_61
        '
        Me.label_facute_61.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_61.Location = New System.Drawing.Point(702, 232)
        Me.label_facute_61.Name = "label_facute_61"
        Me.label_facute_61.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_61.TabIndex = 737
        Me.label_facute_61.Text = "0"
        Me.label_facute_61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_61.Visible = False
        '
        'label_licitare_61
        '
        Me.label_licitare_61.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_61.Location = New System.Drawing.Point(683, 232)
        Me.label_licitare_61.Name = "label_licitare_61"
        Me.label_licitare_61.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_61.TabIndex = 736
        Me.label_licitare_61.Text = "0"
        Me.label_licitare_61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_61.Visible = False
        '
        'label_scor_60
        '
        Me.label_scor_60.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_60.Location = New System.Drawing.Point(1067, 217)
        Me.label_scor_60.Name = "label_scor_60"
        Me.label_scor_60.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_60.TabIndex = 735
        Me.label_scor_60.Text = "xxx"
        Me.label_scor_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_60.Visible = False
        '
        'label_facute_60
        '
        Me.label_facute_60.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_60.Location = New System.Drawing.Point(1048, 217)
        Me.label_facute_60.Name = "label_facute_60"
        Me.label_facute_60.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_60.TabIndex = 734
        Me.label_facute_60.Text = "0"
        Me.label_facute_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_60.Visible = False
        '
        'label_licitare_60
        '
        Me.label_licitare_60.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_60.Location = New System.Drawing.Point(1029, 217)
        Me.label_licitare_60.Name = "label_licitare_60"
        Me.label_licitare_60.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_60.TabIndex = 733
        Me.label_licitare_60.Text = "0"
        Me.label_licitare_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_60.Visible = False
        '
        'label_scor_59
        '
        Me.label_scor_59.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_59.Location = New System.Drawing.Point(998, 217)
        Me.label_scor_59.Name = "label_scor_59"
        Me.label_scor_59.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_59.TabIndex = 732
        Me.label_scor_59.Text = "xxx"
        Me.label_scor_59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_59.Visible = False
        '
        'label_facute_59
        '
        Me.label_facute_59.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_59.Location = New System.Drawing.Point(979, 217)
        Me.label_facute_59.Name = "label_facute_59"
        Me.label_facute_59.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_59.TabIndex = 731
        Me.label_facute_59.Text = "0"
        Me.label_facute_59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_59.Visible = False
        '
        'label_licitare_59
        '
        Me.label_licitare_59.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_59.Location = New System.Drawing.Point(960, 217)
        Me.label_licitare_59.Name = "label_licitare_59"
        Me.label_licitare_59.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_59.TabIndex = 730
        Me.label_licitare_59.Text = "0"
        Me.label_licitare_59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_59.Visible = False
        '
        'label_scor_58
        '
        Me.label_scor_58.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_58.Location = New System.Drawing.Point(928, 217)
        Me.label_scor_58.Name = "label_scor_58"
        Me.label_scor_58.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_58.TabIndex = 729
        Me.label_scor_58.Text = "xxx"
        Me.label_scor_58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_58.Visible = False
        '
        'label_facute_58
        '
        Me.label_facute_58.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_58.Location = New System.Drawing.Point(909, 217)
        Me.label_facute_58.Name = "label_facute_58"
        Me.label_facute_58.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_58.TabIndex = 728
        Me.label_facute_58.Text = "0"
        Me.label_facute_58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_58.Visible = False
        '
        'label_licitare_58
        '
        Me.label_licitare_58.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_58.Location = New System.Drawing.Point(890, 217)
        Me.label_licitare_58.Name = "label_licitare_58"
        Me.label_licitare_58.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_58.TabIndex = 727
        Me.label_licitare_58.Text = "0"
        Me.label_licitare_58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_58.Visible = False
        '
        'label_scor_57
        '
        Me.label_scor_57.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_57.Location = New System.Drawing.Point(858, 217)
        Me.label_scor_57.Name = "label_scor_57"
        Me.label_scor_57.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_57.TabIndex = 726
        Me.label_scor_57.Text = "xxx"
        Me.label_scor_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_57.Visible = False
        '
        'label_facute_57
        '
        Me.label_facute_57.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_57.Location = New System.Drawing.Point(839, 217)
        Me.label_facute_57.Name = "label_facute_57"
        Me.label_facute_57.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_57.TabIndex = 725
        Me.label_facute_57.Text = "0"
        Me.label_facute_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_57.Visible = False
        '
        'label_licitare_57
        '
        Me.label_licitare_57.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_57.Location = New System.Drawing.Point(820, 217)
        Me.label_licitare_57.Name = "label_licitare_57"
        Me.label_licitare_57.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_57.TabIndex = 724
        Me.label_licitare_57.Text = "0"
        Me.label_licitare_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_57.Visible = False
        '
        'label_scor_56
        '
        Me.label_scor_56.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_56.Location = New System.Drawing.Point(788, 217)
        Me.label_scor_56.Name = "label_scor_56"
        Me.label_scor_56.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_56.TabIndex = 723
        Me.label_scor_56.Text = "xxx"
        Me.label_scor_56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_56.Visible = False
        '
        'label_facute_56
        '
        Me.label_facute_56.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_56.Location = New System.Drawing.Point(769, 217)
        Me.label_facute_56.Name = "label_facute_56"
        Me.label_facute_56.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_56.TabIndex = 722
        Me.label_facute_56.Text = "0"
        Me.label_facute_56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_56.Visible = False
        '
        'label_licitare_56
        '
        Me.label_licitare_56.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_56.Location = New System.Drawing.Point(750, 217)
        Me.label_licitare_56.Name = "label_licitare_56"
        Me.label_licitare_56.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_56.TabIndex = 721
        Me.label_licitare_56.Text = "0"
        Me.label_licitare_56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_56.Visible = False
        '
        'label_joc_10
        '
        Me.label_joc_10.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_10.Location = New System.Drawing.Point(664, 217)
        Me.label_joc_10.Name = "label_joc_10"
        Me.label_joc_10.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_10.TabIndex = 720
        Me.label_joc_10.Text = "1"
        Me.label_joc_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_10.Visible = False
        '
        'label_scor_55
        '
        Me.label_scor_55.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_55.Location = New System.Drawing.Point(721, 217)
        Me.label_scor_55.Name = "label_scor_55"
        Me.label_scor_55.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_55.TabIndex = 719
        Me.label_scor_55.Text = "xxx"
        Me.label_scor_55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_55.Visible = False
        '
        'label_facute_55
        '
        Me.label_facute_55.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_55.Location = New System.Drawing.Point(702, 217)
        Me.label_facute_55.Name = "label_facute_55"
        Me.label_facute_55.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_55.TabIndex = 718
        Me.label_facute_55.Text = "0"
        Me.label_facute_55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_55.Visible = False
        '
        'label_licitare_55
        '
        Me.label_licitare_55.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_55.Location = New System.Drawing.Point(683, 217)
        Me.label_licitare_55.Name = "label_licitare_55"
        Me.label_licitare_55.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_55.TabIndex = 717
        Me.label_licitare_55.Text = "0"
        Me.label_licitare_55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_55.Visible = False
        '
        'label_scor_54
        '
        Me.label_scor_54.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_54.Location = New System.Drawing.Point(1067, 202)
        Me.label_scor_54.Name = "label_scor_54"
        Me.label_scor_54.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_54.TabIndex = 716
        Me.label_scor_54.Text = "xxx"
        Me.label_scor_54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_54.Visible = False
        '
        'label_facute_54
        '
        Me.label_facute_54.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_54.Location = New System.Drawing.Point(1048, 202)
        Me.label_facute_54.Name = "label_facute_54"
        Me.label_facute_54.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_54.TabIndex = 715
        Me.label_facute_54.Text = "0"
        Me.label_facute_54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_54.Visible = False
        '
        'label_licitare_54
        '
        Me.label_licitare_54.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_54.Location = New System.Drawing.Point(1029, 202)
        Me.label_licitare_54.Name = "label_licitare_54"
        Me.label_licitare_54.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_54.TabIndex = 714
        Me.label_licitare_54.Text = "0"
        Me.label_licitare_54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_54.Visible = False
        '
        'label_scor_53
        '
        Me.label_scor_53.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_53.Location = New System.Drawing.Point(998, 202)
        Me.label_scor_53.Name = "label_scor_53"
        Me.label_scor_53.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_53.TabIndex = 713
        Me.label_scor_53.Text = "xxx"
        Me.label_scor_53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_53.Visible = False
        '
        'label_facute_53
        '
        Me.label_facute_53.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_53.Location = New System.Drawing.Point(979, 202)
        Me.label_facute_53.Name = "label_facute_53"
        Me.label_facute_53.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_53.TabIndex = 712
        Me.label_facute_53.Text = "0"
        Me.label_facute_53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_53.Visible = False
        '
        'label_licitare_53
        '
        Me.label_licitare_53.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_53.Location = New System.Drawing.Point(960, 202)
        Me.label_licitare_53.Name = "label_licitare_53"
        Me.label_licitare_53.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_53.TabIndex = 711
        Me.label_licitare_53.Text = "0"
        Me.label_licitare_53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_53.Visible = False
        '
        'label_scor_52
        '
        Me.label_scor_52.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_52.Location = New System.Drawing.Point(928, 202)
        Me.label_scor_52.Name = "label_scor_52"
        Me.label_scor_52.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_52.TabIndex = 710
        Me.label_scor_52.Text = "xxx"
        Me.label_scor_52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_52.Visible = False
        '
        'label_facute_52
        '
        Me.label_facute_52.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_52.Location = New System.Drawing.Point(909, 202)
        Me.label_facute_52.Name = "label_facute_52"
        Me.label_facute_52.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_52.TabIndex = 709
        Me.label_facute_52.Text = "0"
        Me.label_facute_52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_52.Visible = False
        '
        'label_licitare_52
        '
        Me.label_licitare_52.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_52.Location = New System.Drawing.Point(890, 202)
        Me.label_licitare_52.Name = "label_licitare_52"
        Me.label_licitare_52.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_52.TabIndex = 708
        Me.label_licitare_52.Text = "0"
        Me.label_licitare_52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_52.Visible = False
        '
        'label_scor_51
        '
        Me.label_scor_51.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_51.Location = New System.Drawing.Point(858, 202)
        Me.label_scor_51.Name = "label_scor_51"
        Me.label_scor_51.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_51.TabIndex = 707
        Me.label_scor_51.Text = "xxx"
        Me.label_scor_51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_51.Visible = False
        '
        'label_facute_51
        '
        Me.label_facute_51.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_51.Location = New System.Drawing.Point(839, 202)
        Me.label_facute_51.Name = "label_facute_51"
        Me.label_facute_51.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_51.TabIndex = 706
        Me.label_facute_51.Text = "0"
        Me.label_facute_51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_51.Visible = False
        '
        'label_licitare_51
        '
        Me.label_licitare_51.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_51.Location = New System.Drawing.Point(820, 202)
        Me.label_licitare_51.Name = "label_licitare_51"
        Me.label_licitare_51.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_51.TabIndex = 705
        Me.label_licitare_51.Text = "0"
        Me.label_licitare_51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_51.Visible = False
        '
        'label_scor_50
        '
        Me.label_scor_50.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_50.Location = New System.Drawing.Point(788, 202)
        Me.label_scor_50.Name = "label_scor_50"
        Me.label_scor_50.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_50.TabIndex = 704
        Me.label_scor_50.Text = "xxx"
        Me.label_scor_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_50.Visible = False
        '
        'label_facute_50
        '
        Me.label_facute_50.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_50.Location = New System.Drawing.Point(769, 202)
        Me.label_facute_50.Name = "label_facute_50"
        Me.label_facute_50.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_50.TabIndex = 703
        Me.label_facute_50.Text = "0"
        Me.label_facute_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_50.Visible = False
        '
        'label_licitare_50
        '
        Me.label_licitare_50.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_50.Location = New System.Drawing.Point(750, 202)
        Me.label_licitare_50.Name = "label_licitare_50"
        Me.label_licitare_50.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_50.TabIndex = 702
        Me.label_licitare_50.Text = "0"
        Me.label_licitare_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_50.Visible = False
        '
        'label_joc_9
        '
        Me.label_joc_9.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_9.Location = New System.Drawing.Point(664, 202)
        Me.label_joc_9.Name = "label_joc_9"
        Me.label_joc_9.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_9.TabIndex = 701
        Me.label_joc_9.Text = "1"
        Me.label_joc_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_9.Visible = False
        '
        'label_scor_49
        '
        Me.label_scor_49.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_49.Location = New System.Drawing.Point(721, 202)
        Me.label_scor_49.Name = "label_scor_49"
        Me.label_scor_49.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_49.TabIndex = 700
        Me.label_scor_49.Text = "xxx"
        Me.label_scor_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_49.Visible = False
        '
        'label_facute_49
        '
        Me.label_facute_49.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_49.Location = New System.Drawing.Point(702, 202)
        Me.label_facute_49.Name = "label_facute_49"
        Me.label_facute_49.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_49.TabIndex = 699
        Me.label_facute_49.Text = "0"
        Me.label_facute_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_49.Visible = False
        '
        'label_licitare_49
        '
        Me.label_licitare_49.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_49.Location = New System.Drawing.Point(683, 202)
        Me.label_licitare_49.Name = "label_licitare_49"
        Me.label_licitare_49.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_49.TabIndex = 698
        Me.label_licitare_49.Text = "0"
        Me.label_licitare_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_49.Visible = False
        '
        'label_scor_48
        '
        Me.label_scor_48.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_48.Location = New System.Drawing.Point(1067, 187)
        Me.label_scor_48.Name = "label_scor_48"
        Me.label_scor_48.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_48.TabIndex = 697
        Me.label_scor_48.Text = "xxx"
        Me.label_scor_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_48.Visible = False
        '
        'label_facute_48
        '
        Me.label_facute_48.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_48.Location = New System.Drawing.Point(1048, 187)
        Me.label_facute_48.Name = "label_facute_48"
        Me.label_facute_48.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_48.TabIndex = 696
        Me.label_facute_48.Text = "0"
        Me.label_facute_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_48.Visible = False
        '
        'label_licitare_48
        '
        Me.label_licitare_48.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_48.Location = New System.Drawing.Point(1029, 187)
        Me.label_licitare_48.Name = "label_licitare_48"
        Me.label_licitare_48.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_48.TabIndex = 695
        Me.label_licitare_48.Text = "0"
        Me.label_licitare_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_48.Visible = False
        '
        'label_scor_47
        '
        Me.label_scor_47.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_47.Location = New System.Drawing.Point(998, 187)
        Me.label_scor_47.Name = "label_scor_47"
        Me.label_scor_47.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_47.TabIndex = 694
        Me.label_scor_47.Text = "xxx"
        Me.label_scor_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_47.Visible = False
        '
        'label_facute_47
        '
        Me.label_facute_47.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_47.Location = New System.Drawing.Point(979, 187)
        Me.label_facute_47.Name = "label_facute_47"
        Me.label_facute_47.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_47.TabIndex = 693
        Me.label_facute_47.Text = "0"
        Me.label_facute_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_47.Visible = False
        '
        'label_licitare_47
        '
        Me.label_licitare_47.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_47.Location = New System.Drawing.Point(960, 187)
        Me.label_licitare_47.Name = "label_licitare_47"
        Me.label_licitare_47.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_47.TabIndex = 692
        Me.label_licitare_47.Text = "0"
        Me.label_licitare_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_47.Visible = False
        '
        'label_scor_46
        '
        Me.label_scor_46.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_46.Location = New System.Drawing.Point(928, 187)
        Me.label_scor_46.Name = "label_scor_46"
        Me.label_scor_46.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_46.TabIndex = 691
        Me.label_scor_46.Text = "xxx"
        Me.label_scor_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_46.Visible = False
        '
        'label_facute_46
        '
        Me.label_facute_46.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_46.Location = New System.Drawing.Point(909, 187)
        Me.label_facute_46.Name = "label_facute_46"
        Me.label_facute_46.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_46.TabIndex = 690
        Me.label_facute_46.Text = "0"
        Me.label_facute_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_46.Visible = False
        '
        'label_licitare_46
        '
        Me.label_licitare_46.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_46.Location = New System.Drawing.Point(890, 187)
        Me.label_licitare_46.Name = "label_licitare_46"
        Me.label_licitare_46.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_46.TabIndex = 689
        Me.label_licitare_46.Text = "0"
        Me.label_licitare_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_46.Visible = False
        '
        'label_scor_45
        '
        Me.label_scor_45.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_45.Location = New System.Drawing.Point(858, 187)
        Me.label_scor_45.Name = "label_scor_45"
        Me.label_scor_45.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_45.TabIndex = 688
        Me.label_scor_45.Text = "xxx"
        Me.label_scor_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_45.Visible = False
        '
        'label_facute_45
        '
        Me.label_facute_45.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_45.Location = New System.Drawing.Point(839, 187)
        Me.label_facute_45.Name = "label_facute_45"
        Me.label_facute_45.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_45.TabIndex = 687
        Me.label_facute_45.Text = "0"
        Me.label_facute_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_45.Visible = False
        '
        'label_licitare_45
        '
        Me.label_licitare_45.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_45.Location = New System.Drawing.Point(820, 187)
        Me.label_licitare_45.Name = "label_licitare_45"
        Me.label_licitare_45.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_45.TabIndex = 686
        Me.label_licitare_45.Text = "0"
        Me.label_licitare_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_45.Visible = False
        '
        'label_scor_44
        '
        Me.label_scor_44.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_44.Location = New System.Drawing.Point(788, 187)
        Me.label_scor_44.Name = "label_scor_44"
        Me.label_scor_44.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_44.TabIndex = 685
        Me.label_scor_44.Text = "xxx"
        Me.label_scor_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_44.Visible = False
        '
        'label_facute_44
        '
        Me.label_facute_44.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_44.Location = New System.Drawing.Point(769, 187)
        Me.label_facute_44.Name = "label_facute_44"
        Me.label_facute_44.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_44.TabIndex = 684
        Me.label_facute_44.Text = "0"
        Me.label_facute_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_44.Visible = False
        '
        'label_licitare_44
        '
        Me.label_licitare_44.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_44.Location = New System.Drawing.Point(750, 187)
        Me.label_licitare_44.Name = "label_licitare_44"
        Me.label_licitare_44.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_44.TabIndex = 683
        Me.label_licitare_44.Text = "0"
        Me.label_licitare_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_44.Visible = False
        '
        'label_joc_8
        '
        Me.label_joc_8.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_8.Location = New System.Drawing.Point(664, 187)
        Me.label_joc_8.Name = "label_joc_8"
        Me.label_joc_8.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_8.TabIndex = 682
        Me.label_joc_8.Text = "1"
        Me.label_joc_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_8.Visible = False
        '
        'label_scor_43
        '
        Me.label_scor_43.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_43.Location = New System.Drawing.Point(721, 187)
        Me.label_scor_43.Name = "label_scor_43"
        Me.label_scor_43.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_43.TabIndex = 681
        Me.label_scor_43.Text = "xxx"
        Me.label_scor_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_43.Visible = False
        '
        'label_facute_43
        '
        Me.label_facute_43.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_43.Location = New System.Drawing.Point(702, 187)
        Me.label_facute_43.Name = "label_facute_43"
        Me.label_facute_43.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_43.TabIndex = 680
        Me.label_facute_43.Text = "0"
        Me.label_facute_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_43.Visible = False
        '
        'label_licitare_43
        '
        Me.label_licitare_43.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_43.Location = New System.Drawing.Point(683, 187)
        Me.label_licitare_43.Name = "label_licitare_43"
        Me.label_licitare_43.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_43.TabIndex = 679
        Me.label_licitare_43.Text = "0"
        Me.label_licitare_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_43.Visible = False
        '
        'label_scor_168
        '
        Me.label_scor_168.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_168.Location = New System.Drawing.Point(1067, 487)
        Me.label_scor_168.Name = "label_scor_168"
        Me.label_scor_168.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_168.TabIndex = 1093
        Me.label_scor_168.Text = "xxx"
        Me.label_scor_168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_168.Visible = False
        '
        'label_facute_168
        '
        Me.label_facute_168.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_168.Location = New System.Drawing.Point(1048, 487)
        Me.label_facute_168.Name = "label_facute_168"
        Me.label_facute_168.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_168.TabIndex = 1092
        Me.label_facute_168.Text = "0"
        Me.label_facute_168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_168.Visible = False
        '
        'label_licitare_168
        '
        Me.label_licitare_168.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_168.Location = New System.Drawing.Point(1029, 487)
        Me.label_licitare_168.Name = "label_licitare_168"
        Me.label_licitare_168.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_168.TabIndex = 1091
        Me.label_licitare_168.Text = "0"
        Me.label_licitare_168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_168.Visible = False
        '
        'label_scor_167
        '
        Me.label_scor_167.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_167.Location = New System.Drawing.Point(998, 487)
        Me.label_scor_167.Name = "label_scor_167"
        Me.label_scor_167.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_167.TabIndex = 1090
        Me.label_scor_167.Text = "xxx"
        Me.label_scor_167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_167.Visible = False
        '
        'label_facute_167
        '
        Me.label_facute_167.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_167.Location = New System.Drawing.Point(979, 487)
        Me.label_facute_167.Name = "label_facute_167"
        Me.label_facute_167.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_167.TabIndex = 1089
        Me.label_facute_167.Text = "0"
        Me.label_facute_167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_167.Visible = False
        '
        'label_licitare_167
        '
        Me.label_licitare_167.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_167.Location = New System.Drawing.Point(960, 487)
        Me.label_licitare_167.Name = "label_licitare_167"
        Me.label_licitare_167.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_167.TabIndex = 1088
        Me.label_licitare_167.Text = "0"
        Me.label_licitare_167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_167.Visible = False
        '
        'label_scor_166
        '
        Me.label_scor_166.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_166.Location = New System.Drawing.Point(928, 487)
        Me.label_scor_166.Name = "label_scor_166"
        Me.label_scor_166.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_166.TabIndex = 1087
        Me.label_scor_166.Text = "xxx"
        Me.label_scor_166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_166.Visible = False
        '
        'label_facute_166
        '
        Me.label_facute_166.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_166.Location = New System.Drawing.Point(909, 487)
        Me.label_facute_166.Name = "label_facute_166"
        Me.label_facute_166.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_166.TabIndex = 1086
        Me.label_facute_166.Text = "0"
        Me.label_facute_166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_166.Visible = False
        '
        'label_licitare_166
        '
        Me.label_licitare_166.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_166.Location = New System.Drawing.Point(890, 487)
        Me.label_licitare_166.Name = "label_licitare_166"
        Me.label_licitare_166.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_166.TabIndex = 1085
        Me.label_licitare_166.Text = "0"
        Me.label_licitare_166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_166.Visible = False
        '
        'label_scor_165
        '
        Me.label_scor_165.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_165.Location = New System.Drawing.Point(858, 487)
        Me.label_scor_165.Name = "label_scor_165"
        Me.label_scor_165.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_165.TabIndex = 1084
        Me.label_scor_165.Text = "xxx"
        Me.label_scor_165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_165.Visible = False
        '
        'label_facute_165
        '
        Me.label_facute_165.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_165.Location = New System.Drawing.Point(839, 487)
        Me.label_facute_165.Name = "label_facute_165"
        Me.label_facute_165.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_165.TabIndex = 1083
        Me.label_facute_165.Text = "0"
        Me.label_facute_165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_165.Visible = False
        '
        'label_licitare_165
        '
        Me.label_licitare_165.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_165.Location = New System.Drawing.Point(820, 487)
        Me.label_licitare_165.Name = "label_licitare_165"
        Me.label_licitare_165.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_165.TabIndex = 1082
        Me.label_licitare_165.Text = "0"
        Me.label_licitare_165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_165.Visible = False
        '
        'label_scor_164
        '
        Me.label_scor_164.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_164.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_164.Location = New System.Drawing.Point(788, 487)
        Me.label_scor_164.Name = "label_scor_164"
        Me.label_scor_164.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_164.TabIndex = 1081
        Me.label_scor_164.Text = "xxx"
        Me.label_scor_164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_164.Visible = False
        '
        'label_facute_164
        '
        Me.label_facute_164.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_164.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_164.Location = New System.Drawing.Point(769, 487)
        Me.label_facute_164.Name = "label_facute_164"
        Me.label_facute_164.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_164.TabIndex = 1080
        Me.label_facute_164.Text = "0"
        Me.label_facute_164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_164.Visible = False
        '
        'label_licitare_164
        '
        Me.label_licitare_164.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_164.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_164.Location = New System.Drawing.Point(750, 487)
        Me.label_licitare_164.Name = "label_licitare_164"
        Me.label_licitare_164.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_164.TabIndex = 1079
        Me.label_licitare_164.Text = "0"
        Me.label_licitare_164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_164.Visible = False
        '
        'label_joc_28
        '
        Me.label_joc_28.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_28.Location = New System.Drawing.Point(664, 487)
        Me.label_joc_28.Name = "label_joc_28"
        Me.label_joc_28.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_28.TabIndex = 1078
        Me.label_joc_28.Text = "1"
        Me.label_joc_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_28.Visible = False
        '
        'label_scor_163
        '
        Me.label_scor_163.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_163.Location = New System.Drawing.Point(721, 487)
        Me.label_scor_163.Name = "label_scor_163"
        Me.label_scor_163.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_163.TabIndex = 1077
        Me.label_scor_163.Text = "xxx"
        Me.label_scor_163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_163.Visible = False
        '
        'label_facute_163
        '
        Me.label_facute_163.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_163.Location = New System.Drawing.Point(702, 487)
        Me.label_facute_163.Name = "label_facute_163"
        Me.label_facute_163.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_163.TabIndex = 1076
        Me.label_facute_163.Text = "0"
    End Sub

End Class
