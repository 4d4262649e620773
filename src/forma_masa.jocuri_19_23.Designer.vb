Partial Class forma_masa
    Inherits System.Windows.Forms.Form

    'NOTA: Procedura următoare este necesară pentru Windows Form Designer
    'Se poate modifica utilizând Windows Form Designer.  
    'Nu o modificaţi utilizând editorul de cod.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'label_scor_136
        '
        Me.label_scor_136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_136.Visible = False
        '
        'label_facute_136
        '
        Me.label_facute_136.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_136.Location = New System.Drawing.Point(909, 412)
        Me.label_facute_136.Name = "label_facute_136"
        Me.label_facute_136.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_136.TabIndex = 991
        Me.label_facute_136.Text = "0"
        Me.label_facute_136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_136.Visible = False
        '
        'label_licitare_136
        '
        Me.label_licitare_136.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_136.Location = New System.Drawing.Point(890, 412)
        Me.label_licitare_136.Name = "label_licitare_136"
        Me.label_licitare_136.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_136.TabIndex = 990
        Me.label_licitare_136.Text = "0"
        Me.label_licitare_136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_136.Visible = False
        '
        'label_scor_135
        '
        Me.label_scor_135.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_135.Location = New System.Drawing.Point(858, 412)
        Me.label_scor_135.Name = "label_scor_135"
        Me.label_scor_135.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_135.TabIndex = 989
        Me.label_scor_135.Text = "xxx"
        Me.label_scor_135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_135.Visible = False
        '
        'label_facute_135
        '
        Me.label_facute_135.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_135.Location = New System.Drawing.Point(839, 412)
        Me.label_facute_135.Name = "label_facute_135"
        Me.label_facute_135.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_135.TabIndex = 988
        Me.label_facute_135.Text = "0"
        Me.label_facute_135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_135.Visible = False
        '
        'label_licitare_135
        '
        Me.label_licitare_135.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_135.Location = New System.Drawing.Point(820, 412)
        Me.label_licitare_135.Name = "label_licitare_135"
        Me.label_licitare_135.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_135.TabIndex = 987
        Me.label_licitare_135.Text = "0"
        Me.label_licitare_135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_135.Visible = False
        '
        'label_scor_134
        '
        Me.label_scor_134.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_134.Location = New System.Drawing.Point(788, 412)
        Me.label_scor_134.Name = "label_scor_134"
        Me.label_scor_134.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_134.TabIndex = 986
        Me.label_scor_134.Text = "xxx"
        Me.label_scor_134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_134.Visible = False
        '
        'label_facute_134
        '
        Me.label_facute_134.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_134.Location = New System.Drawing.Point(769, 412)
        Me.label_facute_134.Name = "label_facute_134"
        Me.label_facute_134.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_134.TabIndex = 985
        Me.label_facute_134.Text = "0"
        Me.label_facute_134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_134.Visible = False
        '
        'label_licitare_134
        '
        Me.label_licitare_134.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_134.Location = New System.Drawing.Point(750, 412)
        Me.label_licitare_134.Name = "label_licitare_134"
        Me.label_licitare_134.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_134.TabIndex = 984
        Me.label_licitare_134.Text = "0"
        Me.label_licitare_134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_134.Visible = False
        '
        'label_joc_23
        '
        Me.label_joc_23.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_23.Location = New System.Drawing.Point(664, 412)
        Me.label_joc_23.Name = "label_joc_23"
        Me.label_joc_23.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_23.TabIndex = 983
        Me.label_joc_23.Text = "1"
        Me.label_joc_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_23.Visible = False
        '
        'label_scor_133
        '
        Me.label_scor_133.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_133.Location = New System.Drawing.Point(721, 412)
        Me.label_scor_133.Name = "label_scor_133"
        Me.label_scor_133.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_133.TabIndex = 982
        Me.label_scor_133.Text = "xxx"
        Me.label_scor_133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_133.Visible = False
        '
        'label_facute_133
        '
        Me.label_facute_133.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_133.Location = New System.Drawing.Point(702, 412)
        Me.label_facute_133.Name = "label_facute_133"
        Me.label_facute_133.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_133.TabIndex = 981
        Me.label_facute_133.Text = "0"
        Me.label_facute_133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_133.Visible = False
        '
        'label_licitare_133
        '
        Me.label_licitare_133.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_133.Location = New System.Drawing.Point(683, 412)
        Me.label_licitare_133.Name = "label_licitare_133"
        Me.label_licitare_133.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_133.TabIndex = 980
        Me.label_licitare_133.Text = "0"
        Me.label_licitare_133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_133.Visible = False
        '
        'label_scor_132
        '
        Me.label_scor_132.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_132.Location = New System.Drawing.Point(1067, 397)
        Me.label_scor_132.Name = "label_scor_132"
        Me.label_scor_132.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_132.TabIndex = 979
        Me.label_scor_132.Text = "xxx"
        Me.label_scor_132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_132.Visible = False
        '
        'label_facute_132
        '
        Me.label_facute_132.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_132.Location = New System.Drawing.Point(1048, 397)
        Me.label_facute_132.Name = "label_facute_132"
        Me.label_facute_132.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_132.TabIndex = 978
        Me.label_facute_132.Text = "0"
        Me.label_facute_132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_132.Visible = False
        '
        'label_licitare_132
        '
        Me.label_licitare_132.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_132.Location = New System.Drawing.Point(1029, 397)
        Me.label_licitare_132.Name = "label_licitare_132"
        Me.label_licitare_132.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_132.TabIndex = 977
        Me.label_licitare_132.Text = "0"
        Me.label_licitare_132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_132.Visible = False
        '
        'label_scor_131
        '
        Me.label_scor_131.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_131.Location = New System.Drawing.Point(998, 397)
        Me.label_scor_131.Name = "label_scor_131"
        Me.label_scor_131.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_131.TabIndex = 976
        Me.label_scor_131.Text = "xxx"
        Me.label_scor_131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_131.Visible = False
        '
        'label_facute_131
        '
        Me.label_facute_131.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_131.Location = New System.Drawing.Point(979, 397)
        Me.label_facute_131.Name = "label_facute_131"
        Me.label_facute_131.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_131.TabIndex = 975
        Me.label_facute_131.Text = "0"
        Me.label_facute_131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_131.Visible = False
        '
        'label_licitare_131
        '
        Me.label_licitare_131.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_131.Location = New System.Drawing.Point(960, 397)
        Me.label_licitare_131.Name = "label_licitare_131"
        Me.label_licitare_131.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_131.TabIndex = 974
        Me.label_licitare_131.Text = "0"
        Me.label_licitare_131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_131.Visible = False
        '
        'label_scor_130
        '
        Me.label_scor_130.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_130.Location = New System.Drawing.Point(928, 397)
        Me.label_scor_130.Name = "label_scor_130"
        Me.label_scor_130.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_130.TabIndex = 973
        Me.label_scor_130.Text = "xxx"
        Me.label_scor_130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_130.Visible = False
        '
        'label_facute_130
        '
        Me.label_facute_130.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_130.Location = New System.Drawing.Point(909, 397)
        Me.label_facute_130.Name = "label_facute_130"
        Me.label_facute_130.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_130.TabIndex = 972
        Me.label_facute_130.Text = "0"
        Me.label_facute_130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_130.Visible = False
        '
        'label_licitare_130
        '
        Me.label_licitare_130.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_130.Location = New System.Drawing.Point(890, 397)
        Me.label_licitare_130.Name = "label_licitare_130"
        Me.label_licitare_130.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_130.TabIndex = 971
        Me.label_licitare_130.Text = "0"
        Me.label_licitare_130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_130.Visible = False
        '
        'label_scor_129
        '
        Me.label_scor_129.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_129.Location = New System.Drawing.Point(858, 397)
        Me.label_scor_129.Name = "label_scor_129"
        Me.label_scor_129.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_129.TabIndex = 970
        Me.label_scor_129.Text = "xxx"
        Me.label_scor_129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_129.Visible = False
        '
        'label_facute_129
        '
        Me.label_facute_129.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_129.Location = New System.Drawing.Point(839, 397)
        Me.label_facute_129.Name = "label_facute_129"
        Me.label_facute_129.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_129.TabIndex = 969
        Me.label_facute_129.Text = "0"
        Me.label_facute_129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_129.Visible = False
        '
        'label_licitare_129
        '
        Me.label_licitare_129.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_129.Location = New System.Drawing.Point(820, 397)
        Me.label_licitare_129.Name = "label_licitare_129"
        Me.label_licitare_129.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_129.TabIndex = 968
        Me.label_licitare_129.Text = "0"
        Me.label_licitare_129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_129.Visible = False
        '
        'label_scor_128
        '
        Me.label_scor_128.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_128.Location = New System.Drawing.Point(788, 397)
        Me.label_scor_128.Name = "label_scor_128"
        Me.label_scor_128.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_128.TabIndex = 967
        Me.label_scor_128.Text = "xxx"
        Me.label_scor_128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_128.Visible = False
        '
        'label_facute_128
        '
        Me.label_facute_128.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_128.Location = New System.Drawing.Point(769, 397)
        Me.label_facute_128.Name = "label_facute_128"
        Me.label_facute_128.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_128.TabIndex = 966
        Me.label_facute_128.Text = "0"
        Me.label_facute_128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_128.Visible = False
        '
        'label_licitare_128
        '
        Me.label_licitare_128.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_128.Location = New System.Drawing.Point(750, 397)
        Me.label_licitare_128.Name = "label_licitare_128"
        Me.label_licitare_128.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_128.TabIndex = 965
        Me.label_licitare_128.Text = "0"
        Me.label_licitare_128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_128.Visible = False
        '
        'label_joc_22
        '
        Me.label_joc_22.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_22.Location = New System.Drawing.Point(664, 397)
        Me.label_joc_22.Name = "label_joc_22"
        Me.label_joc_22.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_22.TabIndex = 964
        Me.label_joc_22.Text = "1"
        Me.label_joc_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_22.Visible = False
        '
        'label_scor_127
        '
        Me.label_scor_127.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_127.Location = New System.Drawing.Point(721, 397)
        Me.label_scor_127.Name = "label_scor_127"
        Me.label_scor_127.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_127.TabIndex = 963
        Me.label_scor_127.Text = "xxx"
        Me.label_scor_127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_127.Visible = False
        '
        'label_facute_127
        '
        Me.label_facute_127.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_127.Location = New System.Drawing.Point(702, 397)
        Me.label_facute_127.Name = "label_facute_127"
        Me.label_facute_127.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_127.TabIndex = 962
        Me.label_facute_127.Text = "0"
        Me.label_facute_127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_127.Visible = False
        '
        'label_licitare_127
        '
        Me.label_licitare_127.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_127.Location = New System.Drawing.Point(683, 397)
        Me.label_licitare_127.Name = "label_licitare_127"
        Me.label_licitare_127.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_127.TabIndex = 961
        Me.label_licitare_127.Text = "0"
        Me.label_licitare_127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_127.Visible = False
        '
        'label_scor_126
        '
        Me.label_scor_126.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_126.Location = New System.Drawing.Point(1067, 382)
        Me.label_scor_126.Name = "label_scor_126"
        Me.label_scor_126.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_126.TabIndex = 952
        Me.label_scor_126.Text = "xxx"
        Me.label_scor_126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_126.Visible = False
        '
        'label_facute_126
        '
        Me.label_facute_126.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_126.Location = New System.Drawing.Point(1048, 382)
        Me.label_facute_126.Name = "label_facute_126"
        Me.label_facute_126.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_126.TabIndex = 951
        Me.label_facute_126.Text = "0"
        Me.label_facute_126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_126.Visible = False
        '
        'label_licitare_126
        '
        Me.label_licitare_126.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_126.Location = New System.Drawing.Point(1029, 382)
        Me.label_licitare_126.Name = "label_licitare_126"
        Me.label_licitare_126.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_126.TabIndex = 950
        Me.label_licitare_126.Text = "0"
        Me.label_licitare_126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_126.Visible = False
        '
        'label_scor_125
        '
        Me.label_scor_125.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_125.Location = New System.Drawing.Point(998, 382)
        Me.label_scor_125.Name = "label_scor_125"
        Me.label_scor_125.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_125.TabIndex = 949
        Me.label_scor_125.Text = "xxx"
        Me.label_scor_125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_125.Visible = False
        '
        'label_facute_125
        '
        Me.label_facute_125.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_125.Location = New System.Drawing.Point(979, 382)
        Me.label_facute_125.Name = "label_facute_125"
        Me.label_facute_125.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_125.TabIndex = 948
        Me.label_facute_125.Text = "0"
        Me.label_facute_125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_125.Visible = False
        '
        'label_licitare_125
        '
        Me.label_licitare_125.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_125.Location = New System.Drawing.Point(960, 382)
        Me.label_licitare_125.Name = "label_licitare_125"
        Me.label_licitare_125.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_125.TabIndex = 947
        Me.label_licitare_125.Text = "0"
        Me.label_licitare_125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_125.Visible = False
        '
        'label_scor_124
        '
        Me.label_scor_124.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_124.Location = New System.Drawing.Point(928, 382)
        Me.label_scor_124.Name = "label_scor_124"
        Me.label_scor_124.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_124.TabIndex = 946
        Me.label_scor_124.Text = "xxx"
        Me.label_scor_124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_124.Visible = False
        '
        'label_facute_124
        '
        Me.label_facute_124.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_124.Location = New System.Drawing.Point(909, 382)
        Me.label_facute_124.Name = "label_facute_124"
        Me.label_facute_124.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_124.TabIndex = 945
        Me.label_facute_124.Text = "0"
        Me.label_facute_124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_124.Visible = False
        '
        'label_licitare_124
        '
        Me.label_licitare_124.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_124.Location = New System.Drawing.Point(890, 382)
        Me.label_licitare_124.Name = "label_licitare_124"
        Me.label_licitare_124.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_124.TabIndex = 944
        Me.label_licitare_124.Text = "0"
        Me.label_licitare_124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_124.Visible = False
        '
        'label_scor_123
        '
        Me.label_scor_123.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_123.Location = New System.Drawing.Point(858, 382)
        Me.label_scor_123.Name = "label_scor_123"
        Me.label_scor_123.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_123.TabIndex = 943
        Me.label_scor_123.Text = "xxx"
        Me.label_scor_123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_123.Visible = False
        '
        'label_facute_123
        '
        Me.label_facute_123.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_123.Location = New System.Drawing.Point(839, 382)
        Me.label_facute_123.Name = "label_facute_123"
        Me.label_facute_123.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_123.TabIndex = 942
        Me.label_facute_123.Text = "0"
        Me.label_facute_123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_123.Visible = False
        '
        'label_licitare_123
        '
        Me.label_licitare_123.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_123.Location = New System.Drawing.Point(820, 382)
        Me.label_licitare_123.Name = "label_licitare_123"
        Me.label_licitare_123.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_123.TabIndex = 941
        Me.label_licitare_123.Text = "0"
        Me.label_licitare_123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_123.Visible = False
        '
        'label_scor_122
        '
        Me.label_scor_122.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_122.Location = New System.Drawing.Point(788, 382)
        Me.label_scor_122.Name = "label_scor_122"
        Me.label_scor_122.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_122.TabIndex = 940
        Me.label_scor_122.Text = "xxx"
        Me.label_scor_122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_122.Visible = False
        '
        'label_facute_122
        '
        Me.label_facute_122.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_122.Location = New System.Drawing.Point(769, 382)
        Me.label_facute_122.Name = "label_facute_122"
        Me.label_facute_122.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_122.TabIndex = 939
        Me.label_facute_122.Text = "0"
        Me.label_facute_122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_122.Visible = False
        '
        'label_licitare_122
        '
        Me.label_licitare_122.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_122.Location = New System.Drawing.Point(750, 382)
        Me.label_licitare_122.Name = "label_licitare_122"
        Me.label_licitare_122.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_122.TabIndex = 938
        Me.label_licitare_122.Text = "0"
        Me.label_licitare_122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_122.Visible = False
        '
        'label_joc_21
        '
        Me.label_joc_21.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_21.Location = New System.Drawing.Point(664, 382)
        Me.label_joc_21.Name = "label_joc_21"
        Me.label_joc_21.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_21.TabIndex = 937
        Me.label_joc_21.Text = "1"
        Me.label_joc_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_21.Visible = False
        '
        'label_scor_121
        '
        Me.label_scor_121.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_121.Location = New System.Drawing.Point(721, 382)
        Me.label_scor_121.Name = "label_scor_121"
        Me.label_scor_121.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_121.TabIndex = 936
        Me.label_scor_121.Text = "xxx"
        Me.label_scor_121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_121.Visible = False
        '
        'label_facute_121
        '
        Me.label_facute_121.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_121.Location = New System.Drawing.Point(702, 382)
        Me.label_facute_121.Name = "label_facute_121"
        Me.label_facute_121.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_121.TabIndex = 935
        Me.label_facute_121.Text = "0"
        Me.label_facute_121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_121.Visible = False
        '
        'label_licitare_121
        '
        Me.label_licitare_121.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_121.Location = New System.Drawing.Point(683, 382)
        Me.label_licitare_121.Name = "label_licitare_121"
        Me.label_licitare_121.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_121.TabIndex = 934
        Me.label_licitare_121.Text = "0"
        Me.label_licitare_121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_121.Visible = False
        '
        'label_scor_120
        '
        Me.label_scor_120.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_120.Location = New System.Drawing.Point(1067, 367)
        Me.label_scor_120.Name = "label_scor_120"
        Me.label_scor_120.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_120.TabIndex = 933
        Me.label_scor_120.Text = "xxx"
        Me.label_scor_120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_120.Visible = False
        '
        'label_facute_120
        '
        Me.label_facute_120.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_120.Location = New System.Drawing.Point(1048, 367)
        Me.label_facute_120.Name = "label_facute_120"
        Me.label_facute_120.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_120.TabIndex = 932
        Me.label_facute_120.Text = "0"
        Me.label_facute_120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_120.Visible = False
        '
        'label_licitare_120
        '
        Me.label_licitare_120.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_120.Location = New System.Drawing.Point(1029, 367)
        Me.label_licitare_120.Name = "label_licitare_120"
        Me.label_licitare_120.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_120.TabIndex = 931
        Me.label_licitare_120.Text = "0"
        Me.label_licitare_120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_120.Visible = False
        '
        'label_scor_119
        '
        Me.label_scor_119.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_119.Location = New System.Drawing.Point(998, 367)
        Me.label_scor_119.Name = "label_scor_119"
        Me.label_scor_119.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_119.TabIndex = 930
        Me.label_scor_119.Text = "xxx"
        Me.label_scor_119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_119.Visible = False
        '
        'label_facute_119
        '
        Me.label_facute_119.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_119.Location = New System.Drawing.Point(979, 367)
        Me.label_facute_119.Name = "label_facute_119"
        Me.label_facute_119.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_119.TabIndex = 929
        Me.label_facute_119.Text = "0"
        Me.label_facute_119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_119.Visible = False
        '
        'label_licitare_119
        '
        Me.label_licitare_119.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_119.Location = New System.Drawing.Point(960, 367)
        Me.label_licitare_119.Name = "label_licitare_119"
        Me.label_licitare_119.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_119.TabIndex = 928
        Me.label_licitare_119.Text = "0"
        Me.label_licitare_119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_119.Visible = False
        '
        'label_scor_118
        '
        Me.label_scor_118.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_118.Location = New System.Drawing.Point(928, 367)
        Me.label_scor_118.Name = "label_scor_118"
        Me.label_scor_118.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_118.TabIndex = 927
        Me.label_scor_118.Text = "xxx"
        Me.label_scor_118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_118.Visible = False
        '
        'label_facute_118
        '
        Me.label_facute_118.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_118.Location = New System.Drawing.Point(909, 367)
        Me.label_facute_118.Name = "label_facute_118"
        Me.label_facute_118.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_118.TabIndex = 926
        Me.label_facute_118.Text = "0"
        Me.label_facute_118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_118.Visible = False
        '
        'label_licitare_118
        '
        Me.label_licitare_118.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_118.Location = New System.Drawing.Point(890, 367)
        Me.label_licitare_118.Name = "label_licitare_118"
        Me.label_licitare_118.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_118.TabIndex = 925
        Me.label_licitare_118.Text = "0"
        Me.label_licitare_118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_118.Visible = False
        '
        'label_scor_117
        '
        Me.label_scor_117.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_117.Location = New System.Drawing.Point(858, 367)
        Me.label_scor_117.Name = "label_scor_117"
        Me.label_scor_117.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_117.TabIndex = 924
        Me.label_scor_117.Text = "xxx"
        Me.label_scor_117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_117.Visible = False
        '
        'label_facute_117
        '
        Me.label_facute_117.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_117.Location = New System.Drawing.Point(839, 367)
        Me.label_facute_117.Name = "label_facute_117"
        Me.label_facute_117.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_117.TabIndex = 923
        Me.label_facute_117.Text = "0"
        Me.label_facute_117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_117.Visible = False
        '
        'label_licitare_117
        '
        Me.label_licitare_117.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_117.Location = New System.Drawing.Point(820, 367)
        Me.label_licitare_117.Name = "label_licitare_117"
        Me.label_licitare_117.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_117.TabIndex = 922
        Me.label_licitare_117.Text = "0"
        Me.label_licitare_117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_117.Visible = False
        '
        'label_scor_116
        '
        Me.label_scor_116.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_116.Location = New System.Drawing.Point(788, 367)
        Me.label_scor_116.Name = "label_scor_116"
        Me.label_scor_116.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_116.TabIndex = 921
        Me.label_scor_116.Text = "xxx"
        Me.label_scor_116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_116.Visible = False
        '
        'label_facute_116
        '
        Me.label_facute_116.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_116.Location = New System.Drawing.Point(769, 367)
        Me.label_facute_116.Name = "label_facute_116"
        Me.label_facute_116.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_116.TabIndex = 920
        Me.label_facute_116.Text = "0"
        Me.label_facute_116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_116.Visible = False
        '
        'label_licitare_116
        '
        Me.label_licitare_116.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_116.Location = New System.Drawing.Point(750, 367)
        Me.label_licitare_116.Name = "label_licitare_116"
        Me.label_licitare_116.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_116.TabIndex = 919
        Me.label_licitare_116.Text = "0"
        Me.label_licitare_116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_116.Visible = False
        '
        'label_joc_20
        '
        Me.label_joc_20.BackColor = System.Drawing.Color.Transparent
        Me.label_joc_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_joc_20.Location = New System.Drawing.Point(664, 367)
        Me.label_joc_20.Name = "label_joc_20"
        Me.label_joc_20.Size = New System.Drawing.Size(14, 13)
        Me.label_joc_20.TabIndex = 918
        Me.label_joc_20.Text = "1"
        Me.label_joc_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_joc_20.Visible = False
        '
        'label_scor_115
        '
        Me.label_scor_115.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_115.Location = New System.Drawing.Point(721, 367)
        Me.label_scor_115.Name = "label_scor_115"
        Me.label_scor_115.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_115.TabIndex = 917
        Me.label_scor_115.Text = "xxx"
        Me.label_scor_115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_115.Visible = False
        '
        'label_facute_115
        '
        Me.label_facute_115.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_115.Location = New System.Drawing.Point(702, 367)
        Me.label_facute_115.Name = "label_facute_115"
        Me.label_facute_115.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_115.TabIndex = 916
        Me.label_facute_115.Text = "0"
        Me.label_facute_115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_115.Visible = False
        '
        'label_licitare_115
        '
        Me.label_licitare_115.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_115.Location = New System.Drawing.Point(683, 367)
        Me.label_licitare_115.Name = "label_licitare_115"
        Me.label_licitare_115.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_115.TabIndex = 915
        Me.label_licitare_115.Text = "0"
        Me.label_licitare_115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_115.Visible = False
        '
        'label_scor_114
        '
        Me.label_scor_114.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_114.Location = New System.Drawing.Point(1067, 353)
        Me.label_scor_114.Name = "label_scor_114"
        Me.label_scor_114.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_114.TabIndex = 914
        Me.label_scor_114.Text = "xxx"
        Me.label_scor_114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_114.Visible = False
        '
        'label_facute_114
        '
        Me.label_facute_114.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_114.Location = New System.Drawing.Point(1048, 353)
        Me.label_facute_114.Name = "label_facute_114"
        Me.label_facute_114.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_114.TabIndex = 913
        Me.label_facute_114.Text = "0"
        Me.label_facute_114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_114.Visible = False
        '
        'label_licitare_114
        '
        Me.label_licitare_114.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_114.Location = New System.Drawing.Point(1029, 353)
        Me.label_licitare_114.Name = "label_licitare_114"
        Me.label_licitare_114.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_114.TabIndex = 912
        Me.label_licitare_114.Text = "0"
        Me.label_licitare_114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_114.Visible = False
        '
        'label_scor_113
        '
        Me.label_scor_113.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_113.Location = New System.Drawing.Point(998, 353)
        Me.label_scor_113.Name = "label_scor_113"
        Me.label_scor_113.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_113.TabIndex = 911
        Me.label_scor_113.Text = "xxx"
        Me.label_scor_113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_113.Visible = False
        '
        'label_facute_113
        '
        Me.label_facute_113.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_113.Location = New System.Drawing.Point(979, 353)
        Me.label_facute_113.Name = "label_facute_113"
        Me.label_facute_113.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_113.TabIndex = 910
        Me.label_facute_113.Text = "0"
        Me.label_facute_113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_113.Visible = False
        '
        'label_licitare_113
        '
        Me.label_licitare_113.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_113.Location = New System.Drawing.Point(960, 353)
        Me.label_licitare_113.Name = "label_licitare_113"
        Me.label_licitare_113.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_113.TabIndex = 909
        Me.label_licitare_113.Text = "0"
        Me.label_licitare_113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_113.Visible = False
        '
        'label_scor_112
        '
        Me.label_scor_112.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_112.Location = New System.Drawing.Point(928, 353)
        Me.label_scor_112.Name = "label_scor_112"
        Me.label_scor_112.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_112.TabIndex = 908
        Me.label_scor_112.Text = "xxx"
        Me.label_scor_112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_112.Visible = False
        '
        'label_facute_112
        '
        Me.label_facute_112.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_112.Location = New System.Drawing.Point(909, 353)
        Me.label_facute_112.Name = "label_facute_112"
        Me.label_facute_112.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_112.TabIndex = 907
        Me.label_facute_112.Text = "0"
        Me.label_facute_112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_112.Visible = False
        '
        'label_licitare_112
        '
        Me.label_licitare_112.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_112.Location = New System.Drawing.Point(890, 353)
        Me.label_licitare_112.Name = "label_licitare_112"
        Me.label_licitare_112.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_112.TabIndex = 906
        Me.label_licitare_112.Text = "0"
        Me.label_licitare_112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_112.Visible = False
        '
        'label_scor_111
        '
        Me.label_scor_111.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_111.Location = New System.Drawing.Point(858, 353)
        Me.label_scor_111.Name = "label_scor_111"
        Me.label_scor_111.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_111.TabIndex = 905
        Me.label_scor_111.Text = "xxx"
        Me.label_scor_111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_111.Visible = False
        '
        'label_facute_111
        '
        Me.label_facute_111.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_111.Location = New System.Drawing.Point(839, 353)
        Me.label_facute_111.Name = "label_facute_111"
        Me.label_facute_111.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_111.TabIndex = 904
        Me.label_facute_111.Text = "0"
        Me.label_facute_111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_111.Visible = False
        '
        'label_licitare_111
        '
        Me.label_licitare_111.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_111.Location = New System.Drawing.Point(820, 353)
        Me.label_licitare_111.Name = "label_licitare_111"
        Me.label_licitare_111.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_111.TabIndex = 903
        Me.label_licitare_111.Text = "0"
        Me.label_licitare_111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_111.Visible = False
        '
        'label_scor_110
        '
        Me.label_scor_110.BackColor = System.Drawing.Color.Transparent
        Me.label_scor_110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_scor_110.Location = New System.Drawing.Point(788, 353)
        Me.label_scor_110.Name = "label_scor_110"
        Me.label_scor_110.Size = New System.Drawing.Size(25, 13)
        Me.label_scor_110.TabIndex = 902
        Me.label_scor_110.Text = "xxx"
        Me.label_scor_110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_scor_110.Visible = False
        '
        'label_facute_110
        '
        Me.label_facute_110.BackColor = System.Drawing.Color.Transparent
        Me.label_facute_110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_facute_110.Location = New System.Drawing.Point(769, 353)
        Me.label_facute_110.Name = "label_facute_110"
        Me.label_facute_110.Size = New System.Drawing.Size(13, 13)
        Me.label_facute_110.TabIndex = 901
        Me.label_facute_110.Text = "0"
        Me.label_facute_110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_facute_110.Visible = False
        '
        'label_licitare_110
        '
        Me.label_licitare_110.BackColor = System.Drawing.Color.Transparent
        Me.label_licitare_110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_licitare_110.Location = New System.Drawing.Point(750, 353)
        Me.label_licitare_110.Name = "label_licitare_110"
        Me.label_licitare_110.Size = New System.Drawing.Size(13, 13)
        Me.label_licitare_110.TabIndex = 900
        Me.label_licitare_110.Text = "0"
        Me.label_licitare_110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label_licitare_110.Visible = False
    End Sub

End Class
