Partial Class forma_masa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'label_licitare_37
        '
        Me.label_licitare_37.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_37.Location = New System.Drawing.Point(683, 172)
        Me.label_licitare_37.Name = "label_licitare_37"
        Me.label_licitare_37.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_37.TabIndex = 196
        Me.label_licitare_37.Text = "0"
        Me.label_licitare_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_37.Visible = False
        '
        'label_cap_tabel_18
        '
        Me.label_cap_tabel_18.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_18.Location = New System.Drawing.Point(1067, 67)
        Me.label_cap_tabel_18.Name = "label_cap_tabel_18"
        Me.label_cap_tabel_18.Size = New System.Drawing.Size(25, 13)
        Me.label_cap_tabel_18.TabIndex = 670
        Me.label_cap_tabel_18.Text = "P"
        Me.label_cap_tabel_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_18.Visible = False
        '
        'label_cap_tabel_17
        '
        Me.label_cap_tabel_17.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_17.Location = New System.Drawing.Point(1048, 67)
        Me.label_cap_tabel_17.Name = "label_cap_tabel_17"
        Me.label_cap_tabel_17.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_17.TabIndex = 669
        Me.label_cap_tabel_17.Text = "F"
        Me.label_cap_tabel_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_17.Visible = False
        '
        'label_cap_tabel_16
        '
        Me.label_cap_tabel_16.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_16.Location = New System.Drawing.Point(1029, 67)
        Me.label_cap_tabel_16.Name = "label_cap_tabel_16"
        Me.label_cap_tabel_16.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_16.TabIndex = 668
        Me.label_cap_tabel_16.Text = "L"
        Me.label_cap_tabel_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_16.Visible = False
        '
        'label_cap_tabel_15
        '
        Me.label_cap_tabel_15.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_15.Location = New System.Drawing.Point(998, 67)
        Me.label_cap_tabel_15.Name = "label_cap_tabel_15"
        Me.label_cap_tabel_15.Size = New System.Drawing.Size(25, 13)
        Me.label_cap_tabel_15.TabIndex = 667
        Me.label_cap_tabel_15.Text = "P"
        Me.label_cap_tabel_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_15.Visible = False
        '
        'label_cap_tabel_14
        '
        Me.label_cap_tabel_14.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_14.Location = New System.Drawing.Point(979, 67)
        Me.label_cap_tabel_14.Name = "label_cap_tabel_14"
        Me.label_cap_tabel_14.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_14.TabIndex = 666
        Me.label_cap_tabel_14.Text = "F"
        Me.label_cap_tabel_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_14.Visible = False
        '
        'label_cap_tabel_13
        '
        Me.label_cap_tabel_13.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_13.Location = New System.Drawing.Point(960, 67)
        Me.label_cap_tabel_13.Name = "label_cap_tabel_13"
        Me.label_cap_tabel_13.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_13.TabIndex = 665
        Me.label_cap_tabel_13.Text = "L"
        Me.label_cap_tabel_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_13.Visible = False
        '
        'label_cap_tabel_12
        '
        Me.label_cap_tabel_12.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_12.Location = New System.Drawing.Point(928, 67)
        Me.label_cap_tabel_12.Name = "label_cap_tabel_12"
        Me.label_cap_tabel_12.Size = New System.Drawing.Size(25, 13)
        Me.label_cap_tabel_12.TabIndex = 664
        Me.label_cap_tabel_12.Text = "P"
        Me.label_cap_tabel_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_12.Visible = False
        '
        'label_cap_tabel_11
        '
        Me.label_cap_tabel_11.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_11.Location = New System.Drawing.Point(909, 67)
        Me.label_cap_tabel_11.Name = "label_cap_tabel_11"
        Me.label_cap_tabel_11.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_11.TabIndex = 663
        Me.label_cap_tabel_11.Text = "F"
        Me.label_cap_tabel_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_11.Visible = False
        '
        'label_cap_tabel_10
        '
        Me.label_cap_tabel_10.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_10.Location = New System.Drawing.Point(890, 67)
        Me.label_cap_tabel_10.Name = "label_cap_tabel_10"
        Me.label_cap_tabel_10.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_10.TabIndex = 662
        Me.label_cap_tabel_10.Text = "L"
        Me.label_cap_tabel_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_10.Visible = False
        '
        'label_cap_tabel_9
        '
        Me.label_cap_tabel_9.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_9.Location = New System.Drawing.Point(858, 67)
        Me.label_cap_tabel_9.Name = "label_cap_tabel_9"
        Me.label_cap_tabel_9.Size = New System.Drawing.Size(25, 13)
        Me.label_cap_tabel_9.TabIndex = 661
        Me.label_cap_tabel_9.Text = "P"
        Me.label_cap_tabel_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_9.Visible = False
        '
        'label_cap_tabel_8
        '
        Me.label_cap_tabel_8.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_8.Location = New System.Drawing.Point(839, 67)
        Me.label_cap_tabel_8.Name = "label_cap_tabel_8"
        Me.label_cap_tabel_8.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_8.TabIndex = 660
        Me.label_cap_tabel_8.Text = "F"
        Me.label_cap_tabel_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_8.Visible = False
        '
        'label_cap_tabel_7
        '
        Me.label_cap_tabel_7.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_7.Location = New System.Drawing.Point(820, 67)
        Me.label_cap_tabel_7.Name = "label_cap_tabel_7"
        Me.label_cap_tabel_7.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_7.TabIndex = 659
        Me.label_cap_tabel_7.Text = "L"
        Me.label_cap_tabel_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_7.Visible = False
        '
        'label_cap_tabel_6
        '
        Me.label_cap_tabel_6.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_6.ForeColor = System.Drawing.Color.Black
        Me.label_cap_tabel_6.Location = New System.Drawing.Point(788, 67)
        Me.label_cap_tabel_6.Name = "label_cap_tabel_6"
        Me.label_cap_tabel_6.Size = New System.Drawing.Size(25, 13)
        Me.label_cap_tabel_6.TabIndex = 658
        Me.label_cap_tabel_6.Text = "P"
        Me.label_cap_tabel_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_6.Visible = False
        '
        'label_cap_tabel_5
        '
        Me.label_cap_tabel_5.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_5.ForeColor = System.Drawing.Color.Black
        Me.label_cap_tabel_5.Location = New System.Drawing.Point(769, 67)
        Me.label_cap_tabel_5.Name = "label_cap_tabel_5"
        Me.label_cap_tabel_5.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_5.TabIndex = 657
        Me.label_cap_tabel_5.Text = "F"
        Me.label_cap_tabel_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_5.Visible = False
        '
        'label_cap_tabel_4
        '
        Me.label_cap_tabel_4.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_4.ForeColor = System.Drawing.Color.Black
        Me.label_cap_tabel_4.Location = New System.Drawing.Point(750, 67)
        Me.label_cap_tabel_4.Name = "label_cap_tabel_4"
        Me.label_cap_tabel_4.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_4.TabIndex = 656
        Me.label_cap_tabel_4.Text = "L"
        Me.label_cap_tabel_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_4.Visible = False
        '
        'label_cap_tabel_3
        '
        Me.label_cap_tabel_3.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_3.ForeColor = System.Drawing.Color.Black
        Me.label_cap_tabel_3.Location = New System.Drawing.Point(721, 67)
        Me.label_cap_tabel_3.Name = "label_cap_tabel_3"
        Me.label_cap_tabel_3.Size = New System.Drawing.Size(26, 13)
        Me.label_cap_tabel_3.TabIndex = 654
        Me.label_cap_tabel_3.Text = "P"
        Me.label_cap_tabel_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_3.Visible = False
        '
        'label_cap_tabel_2
        '
        Me.label_cap_tabel_2.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_2.ForeColor = System.Drawing.Color.Black
        Me.label_cap_tabel_2.Location = New System.Drawing.Point(702, 67)
        Me.label_cap_tabel_2.Name = "label_cap_tabel_2"
        Me.label_cap_tabel_2.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_2.TabIndex = 653
        Me.label_cap_tabel_2.Text = "F"
        Me.label_cap_tabel_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_2.Visible = False
        '
        'label_cap_tabel_1
        '
        Me.label_cap_tabel_1.BackColor = System.Drawing.Color.Transparent
        Me.label_cap_tabel_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_cap_tabel_1.ForeColor = System.Drawing.Color.Black
        Me.label_cap_tabel_1.Location = New System.Drawing.Point(683, 67)
        Me.label_cap_tabel_1.Name = "label_cap_tabel_1"
        Me.label_cap_tabel_1.Size = New System.Drawing.Size(13, 13)
        Me.label_cap_tabel_1.TabIndex = 652
        Me.label_cap_tabel_1.Text = "L"
        Me.label_cap_tabel_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_cap_tabel_1.Visible = False
        '
        'label_scor_84
        '
        Me.label_scor_84.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_84.Location = New System.Drawing.Point(1067, 277)
        Me.label_scor_84.Name = "label_scor_84"
        Me.label_scor_84.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_84.TabIndex = 811
        Me.label_scor_84.Text = "xxx"
        Me.label_scor_84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_84.Visible = False
        '
        'label_facute_84
        '
        Me.label_facute_84.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_84.Location = New System.Drawing.Point(1048, 277)
        Me.label_facute_84.Name = "label_facute_84"
        Me.label_facute_84.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_84.TabIndex = 810
        Me.label_facute_84.Text = "0"
        Me.label_facute_84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_84.Visible = False
        '
        'label_licitare_84
        '
        Me.label_licitare_84.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_84.Location = New System.Drawing.Point(1029, 277)
        Me.label_licitare_84.Name = "label_licitare_84"
        Me.label_licitare_84.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_84.TabIndex = 809
        Me.label_licitare_84.Text = "0"
        Me.label_licitare_84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_84.Visible = False
        '
        'label_scor_83
        '
        Me.label_scor_83.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_83.Location = New System.Drawing.Point(998, 277)
        Me.label_scor_83.Name = "label_scor_83"
        Me.label_scor_83.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_83.TabIndex = 808
        Me.label_scor_83.Text = "xxx"
        Me.label_scor_83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_83.Visible = False
        '
        'label_facute_83
        '
        Me.label_facute_83.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_83.Location = New System.Drawing.Point(979, 277)
        Me.label_facute_83.Name = "label_facute_83"
        Me.label_facute_83.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_83.TabIndex = 807
        Me.label_facute_83.Text = "0"
        Me.label_facute_83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_83.Visible = False
        '
        'label_licitare_83
        '
        Me.label_licitare_83.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_83.Location = New System.Drawing.Point(960, 277)
        Me.label_licitare_83.Name = "label_licitare_83"
        Me.label_licitare_83.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_83.TabIndex = 806
        Me.label_licitare_83.Text = "0"
        Me.label_licitare_83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_83.Visible = False
        '
        'label_scor_82
        '
        Me.label_scor_82.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_82.Location = New System.Drawing.Point(928, 277)
        Me.label_scor_82.Name = "label_scor_82"
        Me.label_scor_82.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_82.TabIndex = 805
        Me.label_scor_82.Text = "xxx"
        Me.label_scor_82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_82.Visible = False
        '
        'label_facute_82
        '
        Me.label_facute_82.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_82.Location = New System.Drawing.Point(909, 277)
        Me.label_facute_82.Name = "label_facute_82"
        Me.label_facute_82.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_82.TabIndex = 804
        Me.label_facute_82.Text = "0"
        Me.label_facute_82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_82.Visible = False
        '
        'label_licitare_82
        '
        Me.label_licitare_82.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_82.Location = New System.Drawing.Point(890, 277)
        Me.label_licitare_82.Name = "label_licitare_82"
        Me.label_licitare_82.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_82.TabIndex = 803
        Me.label_licitare_82.Text = "0"
        Me.label_licitare_82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_82.Visible = False
        '
        'label_scor_81
        '
        Me.label_scor_81.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_81.Location = New System.Drawing.Point(858, 277)
        Me.label_scor_81.Name = "label_scor_81"
        Me.label_scor_81.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_81.TabIndex = 802
        Me.label_scor_81.Text = "xxx"
        Me.label_scor_81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_81.Visible = False
        '
        'label_facute_81
        '
        Me.label_facute_81.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_81.Location = New System.Drawing.Point(839, 277)
        Me.label_facute_81.Name = "label_facute_81"
        Me.label_facute_81.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_81.TabIndex = 801
        Me.label_facute_81.Text = "0"
        Me.label_facute_81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_81.Visible = False
        '
        'label_licitare_81
        '
        Me.label_licitare_81.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_81.Location = New System.Drawing.Point(820, 277)
        Me.label_licitare_81.Name = "label_licitare_81"
        Me.label_licitare_81.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_81.TabIndex = 800
        Me.label_licitare_81.Text = "0"
        Me.label_licitare_81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_81.Visible = False
        '
        'label_scor_80
        '
        Me.label_scor_80.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_80.Location = New System.Drawing.Point(788, 277)
        Me.label_scor_80.Name = "label_scor_80"
        Me.label_scor_80.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_80.TabIndex = 799
        Me.label_scor_80.Text = "xxx"
        Me.label_scor_80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_80.Visible = False
        '
        'label_facute_80
        '
        Me.label_facute_80.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_80.Location = New System.Drawing.Point(769, 277)
        Me.label_facute_80.Name = "label_facute_80"
        Me.label_facute_80.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_80.TabIndex = 798
        Me.label_facute_80.Text = "0"
        Me.label_facute_80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_80.Visible = False
        '
        'label_licitare_80
        '
        Me.label_licitare_80.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_80.Location = New System.Drawing.Point(750, 277)
        Me.label_licitare_80.Name = "label_licitare_80"
        Me.label_licitare_80.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_80.TabIndex = 797
        Me.label_licitare_80.Text = "0"
        Me.label_licitare_80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_80.Visible = False
        '
        'label_joc_14
        '
        Me.label_joc_14.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_14.Location = New System.Drawing.Point(664, 277)
        Me.label_joc_14.Name = "label_joc_14"
        Me.label_joc_14.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_14.TabIndex = 796
        Me.label_joc_14.Text = "1"
        Me.label_joc_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_14.Visible = False
        '
        'label_scor_79
        '
        Me.label_scor_79.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_79.Location = New System.Drawing.Point(721, 277)
        Me.label_scor_79.Name = "label_scor_79"
        Me.label_scor_79.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_79.TabIndex = 795
        Me.label_scor_79.Text = "xxx"
        Me.label_scor_79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_79.Visible = False
        '
        'label_facute_79
        '
        Me.label_facute_79.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_79.Location = New System.Drawing.Point(702, 277)
        Me.label_facute_79.Name = "label_facute_79"
        Me.label_facute_79.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_79.TabIndex = 794
        Me.label_facute_79.Text = "0"
        Me.label_facute_79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_79.Visible = False
        '
        'label_licitare_79
        '
        Me.label_licitare_79.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_79.Location = New System.Drawing.Point(683, 277)
        Me.label_licitare_79.Name = "label_licitare_79"
        Me.label_licitare_79.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_79.TabIndex = 793
        Me.label_licitare_79.Text = "0"
        Me.label_licitare_79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_79.Visible = False
        '
        'label_scor_78
        '
        Me.label_scor_78.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_78.Location = New System.Drawing.Point(1067, 262)
        Me.label_scor_78.Name = "label_scor_78"
        Me.label_scor_78.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_78.TabIndex = 792
        Me.label_scor_78.Text = "xxx"
        Me.label_scor_78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_78.Visible = False
        '
        'label_facute_78
        '
        Me.label_facute_78.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_78.Location = New System.Drawing.Point(1048, 262)
        Me.label_facute_78.Name = "label_facute_78"
        Me.label_facute_78.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_78.TabIndex = 791
        Me.label_facute_78.Text = "0"
        Me.label_facute_78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_78.Visible = False
        '
        'label_licitare_78
        '
        Me.label_licitare_78.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_78.Location = New System.Drawing.Point(1029, 262)
        Me.label_licitare_78.Name = "label_licitare_78"
        Me.label_licitare_78.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_78.TabIndex = 790
        Me.label_licitare_78.Text = "0"
        Me.label_licitare_78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_78.Visible = False
        '
        'label_scor_77
        '
        Me.label_scor_77.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_77.Location = New System.Drawing.Point(998, 262)
        Me.label_scor_77.Name = "label_scor_77"
        Me.label_scor_77.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_77.TabIndex = 789
        Me.label_scor_77.Text = "xxx"
        Me.label_scor_77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_77.Visible = False
        '
        'label_facute_77
        '
        Me.label_facute_77.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_77.Location = New System.Drawing.Point(979, 262)
        Me.label_facute_77.Name = "label_facute_77"
        Me.label_facute_77.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_77.TabIndex = 788
        Me.label_facute_77.Text = "0"
        Me.label_facute_77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_77.Visible = False
        '
        'label_licitare_77
        '
        Me.label_licitare_77.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_77.Location = New System.Drawing.Point(960, 262)
        Me.label_licitare_77.Name = "label_licitare_77"
        Me.label_licitare_77.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_77.TabIndex = 787
        Me.label_licitare_77.Text = "0"
        Me.label_licitare_77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_77.Visible = False
        '
        'label_scor_76
        '
        Me.label_scor_76.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_76.Location = New System.Drawing.Point(928, 262)
        Me.label_scor_76.Name = "label_scor_76"
        Me.label_scor_76.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_76.TabIndex = 786
        Me.label_scor_76.Text = "xxx"
        Me.label_scor_76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_76.Visible = False
        '
        'label_facute_76
        '
        Me.label_facute_76.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_76.Location = New System.Drawing.Point(909, 262)
        Me.label_facute_76.Name = "label_facute_76"
        Me.label_facute_76.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_76.TabIndex = 785
        Me.label_facute_76.Text = "0"
        Me.label_facute_76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_76.Visible = False
        '
        'label_licitare_76
        '
        Me.label_licitare_76.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_76.Location = New System.Drawing.Point(890, 262)
        Me.label_licitare_76.Name = "label_licitare_76"
        Me.label_licitare_76.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_76.TabIndex = 784
        Me.label_licitare_76.Text = "0"
        Me.label_licitare_76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_76.Visible = False
        '
        'label_scor_75
        '
        Me.label_scor_75.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_75.Location = New System.Drawing.Point(858, 262)
        Me.label_scor_75.Name = "label_scor_75"
        Me.label_scor_75.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_75.TabIndex = 783
        Me.label_scor_75.Text = "xxx"
        Me.label_scor_75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_75.Visible = False
        '
        'label_facute_75
        '
        Me.label_facute_75.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_75.Location = New System.Drawing.Point(839, 262)
        Me.label_facute_75.Name = "label_facute_75"
        Me.label_facute_75.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_75.TabIndex = 782
        Me.label_facute_75.Text = "0"
        Me.label_facute_75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_75.Visible = False
        '
        'label_licitare_75
        '
        Me.label_licitare_75.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_75.Location = New System.Drawing.Point(820, 262)
        Me.label_licitare_75.Name = "label_licitare_75"
        Me.label_licitare_75.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_75.TabIndex = 781
        Me.label_licitare_75.Text = "0"
        Me.label_licitare_75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_75.Visible = False
        '
        'label_scor_74
        '
        Me.label_scor_74.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_74.Location = New System.Drawing.Point(788, 262)
        Me.label_scor_74.Name = "label_scor_74"
        Me.label_scor_74.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_74.TabIndex = 780
        Me.label_scor_74.Text = "xxx"
        Me.label_scor_74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_74.Visible = False
        '
        'label_facute_74
        '
        Me.label_facute_74.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_74.Location = New System.Drawing.Point(769, 262)
        Me.label_facute_74.Name = "label_facute_74"
        Me.label_facute_74.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_74.TabIndex = 779
        Me.label_facute_74.Text = "0"
        Me.label_facute_74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_74.Visible = False
        '
        'label_licitare_74
        '
        Me.label_licitare_74.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_74.Location = New System.Drawing.Point(750, 262)
        Me.label_licitare_74.Name = "label_licitare_74"
        Me.label_licitare_74.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_74.TabIndex = 778
        Me.label_licitare_74.Text = "0"
        Me.label_licitare_74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_74.Visible = False
        '
        'label_joc_13
        '
        Me.label_joc_13.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_13.Location = New System.Drawing.Point(664, 262)
        Me.label_joc_13.Name = "label_joc_13"
        Me.label_joc_13.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_13.TabIndex = 777
        Me.label_joc_13.Text = "1"
        Me.label_joc_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_13.Visible = False
        '
        'label_scor_73
        '
        Me.label_scor_73.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_73.Location = New System.Drawing.Point(721, 262)
        Me.label_scor_73.Name = "label_scor_73"
        Me.label_scor_73.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_73.TabIndex = 776
        Me.label_scor_73.Text = "xxx"
        Me.label_scor_73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_73.Visible = False
        '
        'label_facute_73
        '
        Me.label_facute_73.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_73.Location = New System.Drawing.Point(702, 262)
        Me.label_facute_73.Name = "label_facute_73"
        Me.label_facute_73.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_73.TabIndex = 775
        Me.label_facute_73.Text = "0"
        Me.label_facute_73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_73.Visible = False
        '
        'label_licitare_73
        '
        Me.label_licitare_73.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_73.Location = New System.Drawing.Point(683, 262)
        Me.label_licitare_73.Name = "label_licitare_73"
        Me.label_licitare_73.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_73.TabIndex = 774
        Me.label_licitare_73.Text = "0"
        Me.label_licitare_73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_73.Visible = False
        '
        'label_scor_72
        '
        Me.label_scor_72.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_72.Location = New System.Drawing.Point(1067, 248)
        Me.label_scor_72.Name = "label_scor_72"
        Me.label_scor_72.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_72.TabIndex = 773
        Me.label_scor_72.Text = "xxx"
        Me.label_scor_72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_72.Visible = False
        '
        'label_facute_72
        '
        Me.label_facute_72.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_72.Location = New System.Drawing.Point(1048, 248)
        Me.label_facute_72.Name = "label_facute_72"
        Me.label_facute_72.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_72.TabIndex = 772
        Me.label_facute_72.Text = "0"
        Me.label_facute_72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_72.Visible = False
        '
        'label_licitare_72
        '
        Me.label_licitare_72.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_72.Location = New System.Drawing.Point(1029, 248)
        Me.label_licitare_72.Name = "label_licitare_72"
        Me.label_licitare_72.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_72.TabIndex = 771
        Me.label_licitare_72.Text = "0"
        Me.label_licitare_72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_72.Visible = False
        '
        'label_scor_71
        '
        Me.label_scor_71.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_71.Location = New System.Drawing.Point(998, 248)
        Me.label_scor_71.Name = "label_scor_71"
        Me.label_scor_71.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_71.TabIndex = 770
        Me.label_scor_71.Text = "xxx"
        Me.label_scor_71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_71.Visible = False
        '
        'label_facute_71
        '
        Me.label_facute_71.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_71.Location = New System.Drawing.Point(979, 248)
        Me.label_facute_71.Name = "label_facute_71"
        Me.label_facute_71.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_71.TabIndex = 769
        Me.label_facute_71.Text = "0"
        Me.label_facute_71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_71.Visible = False
        '
        'label_licitare_71
        '
        Me.label_licitare_71.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_71.Location = New System.Drawing.Point(960, 248)
        Me.label_licitare_71.Name = "label_licitare_71"
        Me.label_licitare_71.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_71.TabIndex = 768
        Me.label_licitare_71.Text = "0"
        Me.label_licitare_71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_71.Visible = False
        '
        'label_scor_70
        '
        Me.label_scor_70.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_70.Location = New System.Drawing.Point(928, 248)
        Me.label_scor_70.Name = "label_scor_70"
        Me.label_scor_70.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_70.TabIndex = 767
        Me.label_scor_70.Text = "xxx"
        Me.label_scor_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_70.Visible = False
        '
        'label_facute_70
        '
        Me.label_facute_70.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_70.Location = New System.Drawing.Point(909, 248)
        Me.label_facute_70.Name = "label_facute_70"
        Me.label_facute_70.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_70.TabIndex = 766
        Me.label_facute_70.Text = "0"
        Me.label_facute_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_70.Visible = False
        '
        'label_licitare_70
        '
        Me.label_licitare_70.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_70.Location = New System.Drawing.Point(890, 248)
        Me.label_licitare_70.Name = "label_licitare_70"
        Me.label_licitare_70.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_70.TabIndex = 765
        Me.label_licitare_70.Text = "0"
        Me.label_licitare_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_70.Visible = False
        '
        'label_scor_69
        '
        Me.label_scor_69.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_69.Location = New System.Drawing.Point(858, 248)
        Me.label_scor_69.Name = "label_scor_69"
        Me.label_scor_69.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_69.TabIndex = 764
        Me.label_scor_69.Text = "xxx"
        Me.label_scor_69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_69.Visible = False
        '
        'label_facute_69
        '
        Me.label_facute_69.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_69.Location = New System.Drawing.Point(839, 248)
        Me.label_facute_69.Name = "label_facute_69"
        Me.label_facute_69.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_69.TabIndex = 763
        Me.label_facute_69.Text = "0"
        Me.label_facute_69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_69.Visible = False
        '
        'label_licitare_69
        '
        Me.label_licitare_69.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_69.Location = New System.Drawing.Point(820, 248)
        Me.label_licitare_69.Name = "label_licitare_69"
        Me.label_licitare_69.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_69.TabIndex = 762
        Me.label_licitare_69.Text = "0"
        Me.label_licitare_69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_69.Visible = False
        '
        'label_scor_68
        '
        Me.label_scor_68.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_68.Location = New System.Drawing.Point(788, 248)
        Me.label_scor_68.Name = "label_scor_68"
        Me.label_scor_68.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_68.TabIndex = 761
        Me.label_scor_68.Text = "xxx"
        Me.label_scor_68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_68.Visible = False
        '
        'label_facute_68
        '
        Me.label_facute_68.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_68.Location = New System.Drawing.Point(769, 248)
        Me.label_facute_68.Name = "label_facute_68"
        Me.label_facute_68.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_68.TabIndex = 760
        Me.label_facute_68.Text = "0"
        Me.label_facute_68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_68.Visible = False
        '
        'label_licitare_68
        '
        Me.label_licitare_68.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_68.Location = New System.Drawing.Point(750, 248)
        Me.label_licitare_68.Name = "label_licitare_68"
        Me.label_licitare_68.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_68.TabIndex = 759
        Me.label_licitare_68.Text = "0"
        Me.label_licitare_68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_68.Visible = False
        '
        'label_joc_12
        '
        Me.label_joc_12.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_12.Location = New System.Drawing.Point(664, 248)
        Me.label_joc_12.Name = "label_joc_12"
        Me.label_joc_12.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_12.TabIndex = 758
        Me.label_joc_12.Text = "1"
        Me.label_joc_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_12.Visible = False
        '
        'label_scor_67
        '
        Me.label_scor_67.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_67.Location = New System.Drawing.Point(721, 248)
        Me.label_scor_67.Name = "label_scor_67"
        Me.label_scor_67.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_67.TabIndex = 757
        Me.label_scor_67.Text = "xxx"
        Me.label_scor_67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_67.Visible = False
        '
        'label_facute_67
        '
        Me.label_facute_67.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_67.Location = New System.Drawing.Point(702, 248)
        Me.label_facute_67.Name = "label_facute_67"
        Me.label_facute_67.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_67.TabIndex = 756
        Me.label_facute_67.Text = "0"
        Me.label_facute_67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_67.Visible = False
        '
        'label_licitare_67
        '
        Me.label_licitare_67.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_67.Location = New System.Drawing.Point(683, 248)
        Me.label_licitare_67.Name = "label_licitare_67"
        Me.label_licitare_67.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_67.TabIndex = 755
        Me.label_licitare_67.Text = "0"
        Me.label_licitare_67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_67.Visible = False
        '
        'label_scor_66
        '
        Me.label_scor_66.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_66.Location = New System.Drawing.Point(1067, 232)
        Me.label_scor_66.Name = "label_scor_66"
        Me.label_scor_66.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_66.TabIndex = 754
        Me.label_scor_66.Text = "xxx"
        Me.label_scor_66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_66.Visible = False
        '
        'label_facute_66
        '
        Me.label_facute_66.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_66.Location = New System.Drawing.Point(1048, 232)
        Me.label_facute_66.Name = "label_facute_66"
        Me.label_facute_66.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_66.TabIndex = 753
        Me.label_facute_66.Text = "0"
        Me.label_facute_66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_66.Visible = False
        '
        'label_licitare_66
        '
        Me.label_licitare_66.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_66.Location = New System.Drawing.Point(1029, 232)
        Me.label_licitare_66.Name = "label_licitare_66"
        Me.label_licitare_66.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_66.TabIndex = 752
        Me.label_licitare_66.Text = "0"
        Me.label_licitare_66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_66.Visible = False
        '
        'label_scor_65
        '
        Me.label_scor_65.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_65.Location = New System.Drawing.Point(998, 232)
        Me.label_scor_65.Name = "label_scor_65"
        Me.label_scor_65.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_65.TabIndex = 751
        Me.label_scor_65.Text = "xxx"
        Me.label_scor_65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_65.Visible = False
        '
        'label_facute_65
        '
        Me.label_facute_65.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_65.Location = New System.Drawing.Point(979, 232)
        Me.label_facute_65.Name = "label_facute_65"
        Me.label_facute_65.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_65.TabIndex = 750
        Me.label_facute_65.Text = "0"
        Me.label_facute_65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_65.Visible = False
        '
        'label_licitare_65
        '
        Me.label_licitare_65.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_65.Location = New System.Drawing.Point(960, 232)
        Me.label_licitare_65.Name = "label_licitare_65"
        Me.label_licitare_65.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_65.TabIndex = 749
        Me.label_licitare_65.Text = "0"
        Me.label_licitare_65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_65.Visible = False
        '
        'label_scor_64
        '
        Me.label_scor_64.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_64.Location = New System.Drawing.Point(928, 232)
        Me.label_scor_64.Name = "label_scor_64"
        Me.label_scor_64.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_64.TabIndex = 748
        Me.label_scor_64.Text = "xxx"
        Me.label_scor_64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_64.Visible = False
        '
        'label_facute_64
        '
        Me.label_facute_64.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_64.Location = New System.Drawing.Point(909, 232)
        Me.label_facute_64.Name = "label_facute_64"
        Me.label_facute_64.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_64.TabIndex = 747
        Me.label_facute_64.Text = "0"
        Me.label_facute_64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_64.Visible = False
        '
        'label_licitare_64
        '
        Me.label_licitare_64.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_64.Location = New System.Drawing.Point(890, 232)
    End Sub

End Class
