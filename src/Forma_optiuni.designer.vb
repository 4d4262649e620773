<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class forma_optiuni
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(forma_optiuni))
        Me.picture_carti_1 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_2 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_3 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_4 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_5 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_6 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_7 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_8 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_9 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_10 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_11 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_12 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_13 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_14 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_15 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_16 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_17 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_18 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_19 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_20 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_21 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_22 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_23 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_24 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_25 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_26 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_27 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_28 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_29 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_30 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_31 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_32 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_33 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_34 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_35 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_36 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_37 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_38 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_39 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_40 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_41 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_42 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_43 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_44 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_45 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_46 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_47 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_48 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_49 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_50 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_51 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_52 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_53 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_54 = New System.Windows.Forms.PictureBox()
        Me.picture_carti_55 = New System.Windows.Forms.PictureBox()
        Me.frame_reguli = New System.Windows.Forms.GroupBox()
        Me.optiune_viteza = New System.Windows.Forms.CheckBox()
        Me.optiune_repetare = New System.Windows.Forms.CheckBox()
        Me.optiune_joc_frunte = New System.Windows.Forms.CheckBox()
        Me.optiune_premiere = New System.Windows.Forms.CheckBox()
        Me.buton_salvare_optiuni = New System.Windows.Forms.Button()
        Me.buton_ok_optiuni = New System.Windows.Forms.Button()
        Me.buton_anulare_optiuni = New System.Windows.Forms.Button()
        Me.frame_nume_jucatori = New System.Windows.Forms.GroupBox()
        Me.text_nume_jucatori_6 = New System.Windows.Forms.TextBox()
        Me.label_nume_jucatori_6 = New System.Windows.Forms.Label()
        Me.text_nume_jucatori_5 = New System.Windows.Forms.TextBox()
        Me.label_nume_jucatori_5 = New System.Windows.Forms.Label()
        Me.text_nume_jucatori_4 = New System.Windows.Forms.TextBox()
        Me.label_nume_jucatori_4 = New System.Windows.Forms.Label()
        Me.text_nume_jucatori_3 = New System.Windows.Forms.TextBox()
        Me.label_nume_jucatori_3 = New System.Windows.Forms.Label()
        Me.text_nume_jucatori_2 = New System.Windows.Forms.TextBox()
        Me.text_nume_jucatori_1 = New System.Windows.Forms.TextBox()
        Me.label_nume_jucatori_2 = New System.Windows.Forms.Label()
        Me.label_nume_jucatori_1 = New System.Windows.Forms.Label()
        Me.frame_animatie = New System.Windows.Forms.GroupBox()
        Me.optiune_animatie_3 = New System.Windows.Forms.RadioButton()
        Me.optiune_animatie_2 = New System.Windows.Forms.RadioButton()
        Me.optiune_animatie_1 = New System.Windows.Forms.RadioButton()
        Me.frame_tip_joc = New System.Windows.Forms.GroupBox()
        Me.optiune_joc_1 = New System.Windows.Forms.RadioButton()
        Me.optiune_joc_2 = New System.Windows.Forms.RadioButton()
        Me.frame_punctare = New System.Windows.Forms.GroupBox()
        Me.optiune_punctare_2 = New System.Windows.Forms.RadioButton()
        Me.optiune_punctare_1 = New System.Windows.Forms.RadioButton()
        CType(Me.picture_carti_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_carti_55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frame_reguli.SuspendLayout()
        Me.frame_nume_jucatori.SuspendLayout()
        Me.frame_animatie.SuspendLayout()
        Me.frame_tip_joc.SuspendLayout()
        Me.frame_punctare.SuspendLayout()
        Me.SuspendLayout()
        '
        'picture_carti_1
        '
        Me.picture_carti_1.Image = CType(resources.GetObject("picture_carti_1.Image"), System.Drawing.Image)
        Me.picture_carti_1.Location = New System.Drawing.Point(828, 372)
        Me.picture_carti_1.Name = "picture_carti_1"
        Me.picture_carti_1.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_1.TabIndex = 1296
        Me.picture_carti_1.TabStop = False
        Me.picture_carti_1.Visible = False
        '
        'picture_carti_2
        '
        Me.picture_carti_2.Image = CType(resources.GetObject("picture_carti_2.Image"), System.Drawing.Image)
        Me.picture_carti_2.Location = New System.Drawing.Point(813, 372)
        Me.picture_carti_2.Name = "picture_carti_2"
        Me.picture_carti_2.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_2.TabIndex = 1295
        Me.picture_carti_2.TabStop = False
        Me.picture_carti_2.Visible = False
        '
        'picture_carti_3
        '
        Me.picture_carti_3.Image = CType(resources.GetObject("picture_carti_3.Image"), System.Drawing.Image)
        Me.picture_carti_3.Location = New System.Drawing.Point(798, 372)
        Me.picture_carti_3.Name = "picture_carti_3"
        Me.picture_carti_3.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_3.TabIndex = 1294
        Me.picture_carti_3.TabStop = False
        Me.picture_carti_3.Visible = False
        '
        'picture_carti_4
        '
        Me.picture_carti_4.ErrorImage = CType(resources.GetObject("picture_carti_4.ErrorImage"), System.Drawing.Image)
        Me.picture_carti_4.Image = CType(resources.GetObject("picture_carti_4.Image"), System.Drawing.Image)
        Me.picture_carti_4.Location = New System.Drawing.Point(783, 372)
        Me.picture_carti_4.Name = "picture_carti_4"
        Me.picture_carti_4.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_4.TabIndex = 1293
        Me.picture_carti_4.TabStop = False
        Me.picture_carti_4.Visible = False
        '
        'picture_carti_5
        '
        Me.picture_carti_5.Image = CType(resources.GetObject("picture_carti_5.Image"), System.Drawing.Image)
        Me.picture_carti_5.Location = New System.Drawing.Point(768, 372)
        Me.picture_carti_5.Name = "picture_carti_5"
        Me.picture_carti_5.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_5.TabIndex = 1292
        Me.picture_carti_5.TabStop = False
        Me.picture_carti_5.Visible = False
        '
        'picture_carti_6
        '
        Me.picture_carti_6.Image = CType(resources.GetObject("picture_carti_6.Image"), System.Drawing.Image)
        Me.picture_carti_6.Location = New System.Drawing.Point(753, 372)
        Me.picture_carti_6.Name = "picture_carti_6"
        Me.picture_carti_6.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_6.TabIndex = 1291
        Me.picture_carti_6.TabStop = False
        Me.picture_carti_6.Visible = False
        '
        'picture_carti_7
        '
        Me.picture_carti_7.Image = CType(resources.GetObject("picture_carti_7.Image"), System.Drawing.Image)
        Me.picture_carti_7.Location = New System.Drawing.Point(738, 372)
        Me.picture_carti_7.Name = "picture_carti_7"
        Me.picture_carti_7.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_7.TabIndex = 1290
        Me.picture_carti_7.TabStop = False
        Me.picture_carti_7.Visible = False
        '
        'picture_carti_8
        '
        Me.picture_carti_8.Image = CType(resources.GetObject("picture_carti_8.Image"), System.Drawing.Image)
        Me.picture_carti_8.Location = New System.Drawing.Point(723, 372)
        Me.picture_carti_8.Name = "picture_carti_8"
        Me.picture_carti_8.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_8.TabIndex = 1289
        Me.picture_carti_8.TabStop = False
        Me.picture_carti_8.Visible = False
        '
        'picture_carti_9
        '
        Me.picture_carti_9.Image = CType(resources.GetObject("picture_carti_9.Image"), System.Drawing.Image)
        Me.picture_carti_9.Location = New System.Drawing.Point(708, 372)
        Me.picture_carti_9.Name = "picture_carti_9"
        Me.picture_carti_9.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_9.TabIndex = 1288
        Me.picture_carti_9.TabStop = False
        Me.picture_carti_9.Visible = False
        '
        'picture_carti_10
        '
        Me.picture_carti_10.Image = CType(resources.GetObject("picture_carti_10.Image"), System.Drawing.Image)
        Me.picture_carti_10.Location = New System.Drawing.Point(693, 372)
        Me.picture_carti_10.Name = "picture_carti_10"
        Me.picture_carti_10.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_10.TabIndex = 1287
        Me.picture_carti_10.TabStop = False
        Me.picture_carti_10.Visible = False
        '
        'picture_carti_11
        '
        Me.picture_carti_11.Image = CType(resources.GetObject("picture_carti_11.Image"), System.Drawing.Image)
        Me.picture_carti_11.Location = New System.Drawing.Point(678, 372)
        Me.picture_carti_11.Name = "picture_carti_11"
        Me.picture_carti_11.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_11.TabIndex = 1286
        Me.picture_carti_11.TabStop = False
        Me.picture_carti_11.Visible = False
        '
        'picture_carti_12
        '
        Me.picture_carti_12.Image = CType(resources.GetObject("picture_carti_12.Image"), System.Drawing.Image)
        Me.picture_carti_12.Location = New System.Drawing.Point(663, 372)
        Me.picture_carti_12.Name = "picture_carti_12"
        Me.picture_carti_12.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_12.TabIndex = 1285
        Me.picture_carti_12.TabStop = False
        Me.picture_carti_12.Visible = False
        '
        'picture_carti_13
        '
        Me.picture_carti_13.Image = CType(resources.GetObject("picture_carti_13.Image"), System.Drawing.Image)
        Me.picture_carti_13.Location = New System.Drawing.Point(648, 372)
        Me.picture_carti_13.Name = "picture_carti_13"
        Me.picture_carti_13.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_13.TabIndex = 1284
        Me.picture_carti_13.TabStop = False
        Me.picture_carti_13.Visible = False
        '
        'picture_carti_14
        '
        Me.picture_carti_14.Image = CType(resources.GetObject("picture_carti_14.Image"), System.Drawing.Image)
        Me.picture_carti_14.Location = New System.Drawing.Point(633, 372)
        Me.picture_carti_14.Name = "picture_carti_14"
        Me.picture_carti_14.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_14.TabIndex = 1283
        Me.picture_carti_14.TabStop = False
        Me.picture_carti_14.Visible = False
        '
        'picture_carti_15
        '
        Me.picture_carti_15.Image = CType(resources.GetObject("picture_carti_15.Image"), System.Drawing.Image)
        Me.picture_carti_15.Location = New System.Drawing.Point(618, 372)
        Me.picture_carti_15.Name = "picture_carti_15"
        Me.picture_carti_15.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_15.TabIndex = 1282
        Me.picture_carti_15.TabStop = False
        Me.picture_carti_15.Visible = False
        '
        'picture_carti_16
        '
        Me.picture_carti_16.Image = CType(resources.GetObject("picture_carti_16.Image"), System.Drawing.Image)
        Me.picture_carti_16.Location = New System.Drawing.Point(603, 372)
        Me.picture_carti_16.Name = "picture_carti_16"
        Me.picture_carti_16.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_16.TabIndex = 1281
        Me.picture_carti_16.TabStop = False
        Me.picture_carti_16.Visible = False
        '
        'picture_carti_17
        '
        Me.picture_carti_17.Image = CType(resources.GetObject("picture_carti_17.Image"), System.Drawing.Image)
        Me.picture_carti_17.Location = New System.Drawing.Point(588, 372)
        Me.picture_carti_17.Name = "picture_carti_17"
        Me.picture_carti_17.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_17.TabIndex = 1280
        Me.picture_carti_17.TabStop = False
        Me.picture_carti_17.Visible = False
        '
        'picture_carti_18
        '
        Me.picture_carti_18.Image = CType(resources.GetObject("picture_carti_18.Image"), System.Drawing.Image)
        Me.picture_carti_18.Location = New System.Drawing.Point(573, 372)
        Me.picture_carti_18.Name = "picture_carti_18"
        Me.picture_carti_18.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_18.TabIndex = 1279
        Me.picture_carti_18.TabStop = False
        Me.picture_carti_18.Visible = False
        '
        'picture_carti_19
        '
        Me.picture_carti_19.Image = CType(resources.GetObject("picture_carti_19.Image"), System.Drawing.Image)
        Me.picture_carti_19.Location = New System.Drawing.Point(558, 372)
        Me.picture_carti_19.Name = "picture_carti_19"
        Me.picture_carti_19.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_19.TabIndex = 1278
        Me.picture_carti_19.TabStop = False
        Me.picture_carti_19.Visible = False
        '
        'picture_carti_20
        '
        Me.picture_carti_20.Image = CType(resources.GetObject("picture_carti_20.Image"), System.Drawing.Image)
        Me.picture_carti_20.Location = New System.Drawing.Point(543, 372)
        Me.picture_carti_20.Name = "picture_carti_20"
        Me.picture_carti_20.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_20.TabIndex = 1277
        Me.picture_carti_20.TabStop = False
        Me.picture_carti_20.Visible = False
        '
        'picture_carti_21
        '
        Me.picture_carti_21.Image = CType(resources.GetObject("picture_carti_21.Image"), System.Drawing.Image)
        Me.picture_carti_21.Location = New System.Drawing.Point(528, 372)
        Me.picture_carti_21.Name = "picture_carti_21"
        Me.picture_carti_21.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_21.TabIndex = 1276
        Me.picture_carti_21.TabStop = False
        Me.picture_carti_21.Visible = False
        '
        'picture_carti_22
        '
        Me.picture_carti_22.Image = CType(resources.GetObject("picture_carti_22.Image"), System.Drawing.Image)
        Me.picture_carti_22.Location = New System.Drawing.Point(513, 372)
        Me.picture_carti_22.Name = "picture_carti_22"
        Me.picture_carti_22.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_22.TabIndex = 1275
        Me.picture_carti_22.TabStop = False
        Me.picture_carti_22.Visible = False
        '
        'picture_carti_23
        '
        Me.picture_carti_23.Image = CType(resources.GetObject("picture_carti_23.Image"), System.Drawing.Image)
        Me.picture_carti_23.Location = New System.Drawing.Point(498, 372)
        Me.picture_carti_23.Name = "picture_carti_23"
        Me.picture_carti_23.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_23.TabIndex = 1274
        Me.picture_carti_23.TabStop = False
        Me.picture_carti_23.Visible = False
        '
        'picture_carti_24
        '
        Me.picture_carti_24.Image = CType(resources.GetObject("picture_carti_24.Image"), System.Drawing.Image)
        Me.picture_carti_24.Location = New System.Drawing.Point(483, 372)
        Me.picture_carti_24.Name = "picture_carti_24"
        Me.picture_carti_24.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_24.TabIndex = 1273
        Me.picture_carti_24.TabStop = False
        Me.picture_carti_24.Visible = False
        '
        'picture_carti_25
        '
        Me.picture_carti_25.Image = CType(resources.GetObject("picture_carti_25.Image"), System.Drawing.Image)
        Me.picture_carti_25.Location = New System.Drawing.Point(468, 372)
        Me.picture_carti_25.Name = "picture_carti_25"
        Me.picture_carti_25.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_25.TabIndex = 1272
        Me.picture_carti_25.TabStop = False
        Me.picture_carti_25.Visible = False
        '
        'picture_carti_26
        '
        Me.picture_carti_26.Image = CType(resources.GetObject("picture_carti_26.Image"), System.Drawing.Image)
        Me.picture_carti_26.Location = New System.Drawing.Point(453, 372)
        Me.picture_carti_26.Name = "picture_carti_26"
        Me.picture_carti_26.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_26.TabIndex = 1271
        Me.picture_carti_26.TabStop = False
        Me.picture_carti_26.Visible = False
        '
        'picture_carti_27
        '
        Me.picture_carti_27.Image = CType(resources.GetObject("picture_carti_27.Image"), System.Drawing.Image)
        Me.picture_carti_27.Location = New System.Drawing.Point(438, 372)
        Me.picture_carti_27.Name = "picture_carti_27"
        Me.picture_carti_27.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_27.TabIndex = 1270
        Me.picture_carti_27.TabStop = False
        Me.picture_carti_27.Visible = False
        '
        'picture_carti_28
        '
        Me.picture_carti_28.Image = CType(resources.GetObject("picture_carti_28.Image"), System.Drawing.Image)
        Me.picture_carti_28.Location = New System.Drawing.Point(423, 372)
        Me.picture_carti_28.Name = "picture_carti_28"
        Me.picture_carti_28.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_28.TabIndex = 1269
        Me.picture_carti_28.TabStop = False
        Me.picture_carti_28.Visible = False
        '
        'picture_carti_29
        '
        Me.picture_carti_29.Image = CType(resources.GetObject("picture_carti_29.Image"), System.Drawing.Image)
        Me.picture_carti_29.Location = New System.Drawing.Point(408, 372)
        Me.picture_carti_29.Name = "picture_carti_29"
        Me.picture_carti_29.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_29.TabIndex = 1268
        Me.picture_carti_29.TabStop = False
        Me.picture_carti_29.Visible = False
        '
        'picture_carti_30
        '
        Me.picture_carti_30.Image = CType(resources.GetObject("picture_carti_30.Image"), System.Drawing.Image)
        Me.picture_carti_30.Location = New System.Drawing.Point(393, 372)
        Me.picture_carti_30.Name = "picture_carti_30"
        Me.picture_carti_30.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_30.TabIndex = 1267
        Me.picture_carti_30.TabStop = False
        Me.picture_carti_30.Visible = False
        '
        'picture_carti_31
        '
        Me.picture_carti_31.Image = CType(resources.GetObject("picture_carti_31.Image"), System.Drawing.Image)
        Me.picture_carti_31.Location = New System.Drawing.Point(378, 372)
        Me.picture_carti_31.Name = "picture_carti_31"
        Me.picture_carti_31.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_31.TabIndex = 1266
        Me.picture_carti_31.TabStop = False
        Me.picture_carti_31.Visible = False
        '
        'picture_carti_32
        '
        Me.picture_carti_32.Image = CType(resources.GetObject("picture_carti_32.Image"), System.Drawing.Image)
        Me.picture_carti_32.Location = New System.Drawing.Point(363, 372)
        Me.picture_carti_32.Name = "picture_carti_32"
        Me.picture_carti_32.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_32.TabIndex = 1265
        Me.picture_carti_32.TabStop = False
        Me.picture_carti_32.Visible = False
        '
        'picture_carti_33
        '
        Me.picture_carti_33.Image = CType(resources.GetObject("picture_carti_33.Image"), System.Drawing.Image)
        Me.picture_carti_33.Location = New System.Drawing.Point(348, 372)
        Me.picture_carti_33.Name = "picture_carti_33"
        Me.picture_carti_33.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_33.TabIndex = 1264
        Me.picture_carti_33.TabStop = False
        Me.picture_carti_33.Visible = False
        '
        'picture_carti_34
        '
        Me.picture_carti_34.Image = CType(resources.GetObject("picture_carti_34.Image"), System.Drawing.Image)
        Me.picture_carti_34.Location = New System.Drawing.Point(333, 372)
        Me.picture_carti_34.Name = "picture_carti_34"
        Me.picture_carti_34.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_34.TabIndex = 1263
        Me.picture_carti_34.TabStop = False
        Me.picture_carti_34.Visible = False
        '
        'picture_carti_35
        '
        Me.picture_carti_35.Image = CType(resources.GetObject("picture_carti_35.Image"), System.Drawing.Image)
        Me.picture_carti_35.Location = New System.Drawing.Point(318, 372)
        Me.picture_carti_35.Name = "picture_carti_35"
        Me.picture_carti_35.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_35.TabIndex = 1262
        Me.picture_carti_35.TabStop = False
        Me.picture_carti_35.Visible = False
        '
        'picture_carti_36
        '
        Me.picture_carti_36.Image = CType(resources.GetObject("picture_carti_36.Image"), System.Drawing.Image)
        Me.picture_carti_36.Location = New System.Drawing.Point(303, 372)
        Me.picture_carti_36.Name = "picture_carti_36"
        Me.picture_carti_36.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_36.TabIndex = 1261
        Me.picture_carti_36.TabStop = False
        Me.picture_carti_36.Visible = False
        '
        'picture_carti_37
        '
        Me.picture_carti_37.Image = CType(resources.GetObject("picture_carti_37.Image"), System.Drawing.Image)
        Me.picture_carti_37.Location = New System.Drawing.Point(288, 372)
        Me.picture_carti_37.Name = "picture_carti_37"
        Me.picture_carti_37.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_37.TabIndex = 1260
        Me.picture_carti_37.TabStop = False
        Me.picture_carti_37.Visible = False
        '
        'picture_carti_38
        '
        Me.picture_carti_38.Image = CType(resources.GetObject("picture_carti_38.Image"), System.Drawing.Image)
        Me.picture_carti_38.Location = New System.Drawing.Point(273, 372)
        Me.picture_carti_38.Name = "picture_carti_38"
        Me.picture_carti_38.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_38.TabIndex = 1259
        Me.picture_carti_38.TabStop = False
        Me.picture_carti_38.Visible = False
        '
        'picture_carti_39
        '
        Me.picture_carti_39.Image = CType(resources.GetObject("picture_carti_39.Image"), System.Drawing.Image)
        Me.picture_carti_39.Location = New System.Drawing.Point(258, 372)
        Me.picture_carti_39.Name = "picture_carti_39"
        Me.picture_carti_39.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_39.TabIndex = 1258
        Me.picture_carti_39.TabStop = False
        Me.picture_carti_39.Visible = False
        '
        'picture_carti_40
        '
        Me.picture_carti_40.Image = CType(resources.GetObject("picture_carti_40.Image"), System.Drawing.Image)
        Me.picture_carti_40.Location = New System.Drawing.Point(243, 372)
        Me.picture_carti_40.Name = "picture_carti_40"
        Me.picture_carti_40.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_40.TabIndex = 1257
        Me.picture_carti_40.TabStop = False
        Me.picture_carti_40.Visible = False
        '
        'picture_carti_41
        '
        Me.picture_carti_41.Image = CType(resources.GetObject("picture_carti_41.Image"), System.Drawing.Image)
        Me.picture_carti_41.Location = New System.Drawing.Point(228, 372)
        Me.picture_carti_41.Name = "picture_carti_41"
        Me.picture_carti_41.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_41.TabIndex = 1256
        Me.picture_carti_41.TabStop = False
        Me.picture_carti_41.Visible = False
        '
        'picture_carti_42
        '
        Me.picture_carti_42.Image = CType(resources.GetObject("picture_carti_42.Image"), System.Drawing.Image)
        Me.picture_carti_42.Location = New System.Drawing.Point(213, 372)
        Me.picture_carti_42.Name = "picture_carti_42"
        Me.picture_carti_42.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_42.TabIndex = 1255
        Me.picture_carti_42.TabStop = False
        Me.picture_carti_42.Visible = False
        '
        'picture_carti_43
        '
        Me.picture_carti_43.Image = CType(resources.GetObject("picture_carti_43.Image"), System.Drawing.Image)
        Me.picture_carti_43.Location = New System.Drawing.Point(198, 372)
        Me.picture_carti_43.Name = "picture_carti_43"
        Me.picture_carti_43.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_43.TabIndex = 1254
        Me.picture_carti_43.TabStop = False
        Me.picture_carti_43.Visible = False
        '
        'picture_carti_44
        '
        Me.picture_carti_44.Image = CType(resources.GetObject("picture_carti_44.Image"), System.Drawing.Image)
        Me.picture_carti_44.Location = New System.Drawing.Point(183, 372)
        Me.picture_carti_44.Name = "picture_carti_44"
        Me.picture_carti_44.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_44.TabIndex = 1253
        Me.picture_carti_44.TabStop = False
        Me.picture_carti_44.Visible = False
        '
        'picture_carti_45
        '
        Me.picture_carti_45.Image = CType(resources.GetObject("picture_carti_45.Image"), System.Drawing.Image)
        Me.picture_carti_45.Location = New System.Drawing.Point(168, 372)
        Me.picture_carti_45.Name = "picture_carti_45"
        Me.picture_carti_45.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_45.TabIndex = 1252
        Me.picture_carti_45.TabStop = False
        Me.picture_carti_45.Visible = False
        '
        'picture_carti_46
        '
        Me.picture_carti_46.Image = CType(resources.GetObject("picture_carti_46.Image"), System.Drawing.Image)
        Me.picture_carti_46.Location = New System.Drawing.Point(153, 372)
        Me.picture_carti_46.Name = "picture_carti_46"
        Me.picture_carti_46.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_46.TabIndex = 1251
        Me.picture_carti_46.TabStop = False
        Me.picture_carti_46.Visible = False
        '
        'picture_carti_47
        '
        Me.picture_carti_47.Image = CType(resources.GetObject("picture_carti_47.Image"), System.Drawing.Image)
        Me.picture_carti_47.Location = New System.Drawing.Point(138, 372)
        Me.picture_carti_47.Name = "picture_carti_47"
        Me.picture_carti_47.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_47.TabIndex = 1250
        Me.picture_carti_47.TabStop = False
        Me.picture_carti_47.Visible = False
        '
        'picture_carti_48
        '
        Me.picture_carti_48.Image = CType(resources.GetObject("picture_carti_48.Image"), System.Drawing.Image)
        Me.picture_carti_48.Location = New System.Drawing.Point(123, 372)
        Me.picture_carti_48.Name = "picture_carti_48"
        Me.picture_carti_48.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_48.TabIndex = 1249
        Me.picture_carti_48.TabStop = False
        Me.picture_carti_48.Visible = False
        '
        'picture_carti_49
        '
        Me.picture_carti_49.Image = CType(resources.GetObject("picture_carti_49.Image"), System.Drawing.Image)
        Me.picture_carti_49.Location = New System.Drawing.Point(108, 372)
        Me.picture_carti_49.Name = "picture_carti_49"
        Me.picture_carti_49.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_49.TabIndex = 1248
        Me.picture_carti_49.TabStop = False
        Me.picture_carti_49.Visible = False
        '
        'picture_carti_50
        '
        Me.picture_carti_50.Image = CType(resources.GetObject("picture_carti_50.Image"), System.Drawing.Image)
        Me.picture_carti_50.Location = New System.Drawing.Point(93, 372)
        Me.picture_carti_50.Name = "picture_carti_50"
        Me.picture_carti_50.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_50.TabIndex = 1247
        Me.picture_carti_50.TabStop = False
        Me.picture_carti_50.Visible = False
        '
        'picture_carti_51
        '
        Me.picture_carti_51.Image = CType(resources.GetObject("picture_carti_51.Image"), System.Drawing.Image)
        Me.picture_carti_51.Location = New System.Drawing.Point(78, 372)
        Me.picture_carti_51.Name = "picture_carti_51"
        Me.picture_carti_51.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_51.TabIndex = 1246
        Me.picture_carti_51.TabStop = False
        Me.picture_carti_51.Visible = False
        '
        'picture_carti_52
        '
        Me.picture_carti_52.Image = CType(resources.GetObject("picture_carti_52.Image"), System.Drawing.Image)
        Me.picture_carti_52.Location = New System.Drawing.Point(63, 372)
        Me.picture_carti_52.Name = "picture_carti_52"
        Me.picture_carti_52.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_52.TabIndex = 1245
        Me.picture_carti_52.TabStop = False
        Me.picture_carti_52.Visible = False
        '
        'picture_carti_53
        '
        Me.picture_carti_53.Image = CType(resources.GetObject("picture_carti_53.Image"), System.Drawing.Image)
        Me.picture_carti_53.Location = New System.Drawing.Point(48, 372)
        Me.picture_carti_53.Name = "picture_carti_53"
        Me.picture_carti_53.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_53.TabIndex = 1244
        Me.picture_carti_53.TabStop = False
        Me.picture_carti_53.Visible = False
        '
        'picture_carti_54
        '
        Me.picture_carti_54.Image = CType(resources.GetObject("picture_carti_54.Image"), System.Drawing.Image)
        Me.picture_carti_54.Location = New System.Drawing.Point(33, 372)
        Me.picture_carti_54.Name = "picture_carti_54"
        Me.picture_carti_54.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_54.TabIndex = 1243
        Me.picture_carti_54.TabStop = False
        Me.picture_carti_54.Visible = False
        '
        'picture_carti_55
        '
        Me.picture_carti_55.Image = CType(resources.GetObject("picture_carti_55.Image"), System.Drawing.Image)
        Me.picture_carti_55.Location = New System.Drawing.Point(18, 372)
        Me.picture_carti_55.Name = "picture_carti_55"
        Me.picture_carti_55.Size = New System.Drawing.Size(71, 96)
        Me.picture_carti_55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_carti_55.TabIndex = 1242
        Me.picture_carti_55.TabStop = False
        Me.picture_carti_55.Visible = False
        '
        'frame_reguli
        '
        Me.frame_reguli.BackColor = System.Drawing.Color.Transparent
        Me.frame_reguli.Controls.Add(Me.optiune_viteza)
        Me.frame_reguli.Controls.Add(Me.optiune_repetare)
        Me.frame_reguli.Controls.Add(Me.optiune_joc_frunte)
        Me.frame_reguli.Controls.Add(Me.optiune_premiere)
        Me.frame_reguli.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_reguli.Location = New System.Drawing.Point(12, 89)
        Me.frame_reguli.Name = "frame_reguli"
        Me.frame_reguli.Size = New System.Drawing.Size(410, 125)
        Me.frame_reguli.TabIndex = 1241
        Me.frame_reguli.TabStop = False
        Me.frame_reguli.Text = "Diverse"
        '
        'optiune_viteza
        '
        Me.optiune_viteza.AutoSize = True
        Me.optiune_viteza.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_viteza.Location = New System.Drawing.Point(22, 91)
        Me.optiune_viteza.Name = "optiune_viteza"
        Me.optiune_viteza.Size = New System.Drawing.Size(252, 17)
        Me.optiune_viteza.TabIndex = 6
        Me.optiune_viteza.Text = "Activeaza efectul de impartire a cartilor"
        Me.optiune_viteza.UseVisualStyleBackColor = True
        '
        'optiune_repetare
        '
        Me.optiune_repetare.AutoSize = True
        Me.optiune_repetare.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_repetare.Location = New System.Drawing.Point(22, 68)
        Me.optiune_repetare.Name = "optiune_repetare"
        Me.optiune_repetare.Size = New System.Drawing.Size(329, 17)
        Me.optiune_repetare.TabIndex = 5
        Me.optiune_repetare.Text = "Daca toti gresesc la o anumita mana, se repeta jocul"
        Me.optiune_repetare.UseVisualStyleBackColor = True
        '
        'optiune_joc_frunte
        '
        Me.optiune_joc_frunte.AutoSize = True
        Me.optiune_joc_frunte.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_joc_frunte.Location = New System.Drawing.Point(22, 22)
        Me.optiune_joc_frunte.Name = "optiune_joc_frunte"
        Me.optiune_joc_frunte.Size = New System.Drawing.Size(247, 17)
        Me.optiune_joc_frunte.TabIndex = 4
        Me.optiune_joc_frunte.Text = "Jocul de 1 se joaca cu cartile pe frunte"
        Me.optiune_joc_frunte.UseVisualStyleBackColor = True
        '
        'optiune_premiere
        '
        Me.optiune_premiere.AutoSize = True
        Me.optiune_premiere.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_premiere.Location = New System.Drawing.Point(22, 45)
        Me.optiune_premiere.Name = "optiune_premiere"
        Me.optiune_premiere.Size = New System.Drawing.Size(365, 17)
        Me.optiune_premiere.TabIndex = 3
        Me.optiune_premiere.Text = "Premiere / depremiere cu 10 puncte la 5 maini consecutive"
        Me.optiune_premiere.UseVisualStyleBackColor = True
        '
        'buton_salvare_optiuni
        '
        Me.buton_salvare_optiuni.BackColor = System.Drawing.Color.Transparent
        Me.buton_salvare_optiuni.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buton_salvare_optiuni.Location = New System.Drawing.Point(539, 315)
        Me.buton_salvare_optiuni.Name = "buton_salvare_optiuni"
        Me.buton_salvare_optiuni.Size = New System.Drawing.Size(150, 25)
        Me.buton_salvare_optiuni.TabIndex = 1240
        Me.buton_salvare_optiuni.Text = "Salvare"
        Me.buton_salvare_optiuni.UseVisualStyleBackColor = False
        '
        'buton_ok_optiuni
        '
        Me.buton_ok_optiuni.BackColor = System.Drawing.Color.Transparent
        Me.buton_ok_optiuni.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buton_ok_optiuni.Location = New System.Drawing.Point(99, 315)
        Me.buton_ok_optiuni.Name = "buton_ok_optiuni"
        Me.buton_ok_optiuni.Size = New System.Drawing.Size(150, 25)
        Me.buton_ok_optiuni.TabIndex = 1239
        Me.buton_ok_optiuni.Text = "OK"
        Me.buton_ok_optiuni.UseVisualStyleBackColor = False
        '
        'buton_anulare_optiuni
        '
        Me.buton_anulare_optiuni.BackColor = System.Drawing.Color.Transparent
        Me.buton_anulare_optiuni.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buton_anulare_optiuni.Location = New System.Drawing.Point(319, 315)
        Me.buton_anulare_optiuni.Name = "buton_anulare_optiuni"
        Me.buton_anulare_optiuni.Size = New System.Drawing.Size(150, 25)
        Me.buton_anulare_optiuni.TabIndex = 1238
        Me.buton_anulare_optiuni.Text = "Anulare"
        Me.buton_anulare_optiuni.UseVisualStyleBackColor = False
        '
        'frame_nume_jucatori
        '
        Me.frame_nume_jucatori.BackColor = System.Drawing.Color.Transparent
        Me.frame_nume_jucatori.Controls.Add(Me.text_nume_jucatori_6)
        Me.frame_nume_jucatori.Controls.Add(Me.label_nume_jucatori_6)
        Me.frame_nume_jucatori.Controls.Add(Me.text_nume_jucatori_5)
        Me.frame_nume_jucatori.Controls.Add(Me.label_nume_jucatori_5)
        Me.frame_nume_jucatori.Controls.Add(Me.text_nume_jucatori_4)
        Me.frame_nume_jucatori.Controls.Add(Me.label_nume_jucatori_4)
        Me.frame_nume_jucatori.Controls.Add(Me.text_nume_jucatori_3)
        Me.frame_nume_jucatori.Controls.Add(Me.label_nume_jucatori_3)
        Me.frame_nume_jucatori.Controls.Add(Me.text_nume_jucatori_2)
        Me.frame_nume_jucatori.Controls.Add(Me.text_nume_jucatori_1)
        Me.frame_nume_jucatori.Controls.Add(Me.label_nume_jucatori_2)
        Me.frame_nume_jucatori.Controls.Add(Me.label_nume_jucatori_1)
        Me.frame_nume_jucatori.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_nume_jucatori.Location = New System.Drawing.Point(453, 89)
        Me.frame_nume_jucatori.Name = "frame_nume_jucatori"
        Me.frame_nume_jucatori.Size = New System.Drawing.Size(322, 204)
        Me.frame_nume_jucatori.TabIndex = 1237
        Me.frame_nume_jucatori.TabStop = False
        Me.frame_nume_jucatori.Text = "Numele jucatorilor"
        '
        'text_nume_jucatori_6
        '
        Me.text_nume_jucatori_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_nume_jucatori_6.Location = New System.Drawing.Point(165, 133)
        Me.text_nume_jucatori_6.Name = "text_nume_jucatori_6"
        Me.text_nume_jucatori_6.Size = New System.Drawing.Size(133, 21)
        Me.text_nume_jucatori_6.TabIndex = 11
        Me.text_nume_jucatori_6.Text = "COMP 5"
        '
        'label_nume_jucatori_6
        '
        Me.label_nume_jucatori_6.AutoSize = True
        Me.label_nume_jucatori_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_nume_jucatori_6.Location = New System.Drawing.Point(14, 139)
        Me.label_nume_jucatori_6.Name = "label_nume_jucatori_6"
        Me.label_nume_jucatori_6.Size = New System.Drawing.Size(61, 13)
        Me.label_nume_jucatori_6.TabIndex = 10
        Me.label_nume_jucatori_6.Text = "PLAYER 6"
        '
        'text_nume_jucatori_5
        '
        Me.text_nume_jucatori_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_nume_jucatori_5.Location = New System.Drawing.Point(165, 110)
        Me.text_nume_jucatori_5.Name = "text_nume_jucatori_5"
        Me.text_nume_jucatori_5.Size = New System.Drawing.Size(133, 21)
        Me.text_nume_jucatori_5.TabIndex = 9
        Me.text_nume_jucatori_5.Text = "COMP 4"
        '
        'label_nume_jucatori_5
        '
        Me.label_nume_jucatori_5.AutoSize = True
        Me.label_nume_jucatori_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_nume_jucatori_5.Location = New System.Drawing.Point(14, 116)
        Me.label_nume_jucatori_5.Name = "label_nume_jucatori_5"
        Me.label_nume_jucatori_5.Size = New System.Drawing.Size(61, 13)
        Me.label_nume_jucatori_5.TabIndex = 8
        Me.label_nume_jucatori_5.Text = "PLAYER 5"
        '
        'text_nume_jucatori_4
        '
        Me.text_nume_jucatori_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_nume_jucatori_4.Location = New System.Drawing.Point(165, 87)
        Me.text_nume_jucatori_4.Name = "text_nume_jucatori_4"
        Me.text_nume_jucatori_4.Size = New System.Drawing.Size(133, 21)
        Me.text_nume_jucatori_4.TabIndex = 7
        Me.text_nume_jucatori_4.Text = "COMP 3"
        '
        'label_nume_jucatori_4
        '
        Me.label_nume_jucatori_4.AutoSize = True
        Me.label_nume_jucatori_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_nume_jucatori_4.Location = New System.Drawing.Point(14, 93)
        Me.label_nume_jucatori_4.Name = "label_nume_jucatori_4"
        Me.label_nume_jucatori_4.Size = New System.Drawing.Size(61, 13)
        Me.label_nume_jucatori_4.TabIndex = 6
        Me.label_nume_jucatori_4.Text = "PLAYER 4"
        '
        'text_nume_jucatori_3
        '
        Me.text_nume_jucatori_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_nume_jucatori_3.Location = New System.Drawing.Point(165, 64)
        Me.text_nume_jucatori_3.Name = "text_nume_jucatori_3"
        Me.text_nume_jucatori_3.Size = New System.Drawing.Size(133, 21)
        Me.text_nume_jucatori_3.TabIndex = 5
        Me.text_nume_jucatori_3.Text = "COMP 2"
        '
        'label_nume_jucatori_3
        '
        Me.label_nume_jucatori_3.AutoSize = True
        Me.label_nume_jucatori_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_nume_jucatori_3.Location = New System.Drawing.Point(14, 70)
        Me.label_nume_jucatori_3.Name = "label_nume_jucatori_3"
        Me.label_nume_jucatori_3.Size = New System.Drawing.Size(61, 13)
        Me.label_nume_jucatori_3.TabIndex = 4
        Me.label_nume_jucatori_3.Text = "PLAYER 3"
        '
        'text_nume_jucatori_2
        '
        Me.text_nume_jucatori_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_nume_jucatori_2.Location = New System.Drawing.Point(165, 41)
        Me.text_nume_jucatori_2.Name = "text_nume_jucatori_2"
        Me.text_nume_jucatori_2.Size = New System.Drawing.Size(133, 21)
        Me.text_nume_jucatori_2.TabIndex = 3
        Me.text_nume_jucatori_2.Text = "COMP 1"
        '
        'text_nume_jucatori_1
        '
        Me.text_nume_jucatori_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_nume_jucatori_1.Location = New System.Drawing.Point(165, 18)
        Me.text_nume_jucatori_1.Name = "text_nume_jucatori_1"
        Me.text_nume_jucatori_1.Size = New System.Drawing.Size(133, 21)
        Me.text_nume_jucatori_1.TabIndex = 2
        Me.text_nume_jucatori_1.Text = "HUMAN"
        '
        'label_nume_jucatori_2
        '
        Me.label_nume_jucatori_2.AutoSize = True
        Me.label_nume_jucatori_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_nume_jucatori_2.Location = New System.Drawing.Point(14, 47)
        Me.label_nume_jucatori_2.Name = "label_nume_jucatori_2"
        Me.label_nume_jucatori_2.Size = New System.Drawing.Size(61, 13)
        Me.label_nume_jucatori_2.TabIndex = 1
        Me.label_nume_jucatori_2.Text = "PLAYER 2"
        '
        'label_nume_jucatori_1
        '
        Me.label_nume_jucatori_1.AutoSize = True
        Me.label_nume_jucatori_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_nume_jucatori_1.Location = New System.Drawing.Point(14, 24)
        Me.label_nume_jucatori_1.Name = "label_nume_jucatori_1"
        Me.label_nume_jucatori_1.Size = New System.Drawing.Size(61, 13)
        Me.label_nume_jucatori_1.TabIndex = 0
        Me.label_nume_jucatori_1.Text = "PLAYER 1"
        '
        'frame_animatie
        '
        Me.frame_animatie.BackColor = System.Drawing.Color.Transparent
        Me.frame_animatie.Controls.Add(Me.optiune_animatie_3)
        Me.frame_animatie.Controls.Add(Me.optiune_animatie_2)
        Me.frame_animatie.Controls.Add(Me.optiune_animatie_1)
        Me.frame_animatie.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_animatie.Location = New System.Drawing.Point(12, 222)
        Me.frame_animatie.Name = "frame_animatie"
        Me.frame_animatie.Size = New System.Drawing.Size(409, 71)
        Me.frame_animatie.TabIndex = 1236
        Me.frame_animatie.TabStop = False
        Me.frame_animatie.Text = "Animatie"
        '
        'optiune_animatie_3
        '
        Me.optiune_animatie_3.AutoSize = True
        Me.optiune_animatie_3.Checked = True
        Me.optiune_animatie_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_animatie_3.Location = New System.Drawing.Point(310, 31)
        Me.optiune_animatie_3.Name = "optiune_animatie_3"
        Me.optiune_animatie_3.Size = New System.Drawing.Size(54, 17)
        Me.optiune_animatie_3.TabIndex = 2
        Me.optiune_animatie_3.TabStop = True
        Me.optiune_animatie_3.Text = "Incet"
        Me.optiune_animatie_3.UseVisualStyleBackColor = True
        '
        'optiune_animatie_2
        '
        Me.optiune_animatie_2.AutoSize = True
        Me.optiune_animatie_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_animatie_2.Location = New System.Drawing.Point(151, 31)
        Me.optiune_animatie_2.Name = "optiune_animatie_2"
        Me.optiune_animatie_2.Size = New System.Drawing.Size(66, 17)
        Me.optiune_animatie_2.TabIndex = 1
        Me.optiune_animatie_2.Text = "Normal"
        Me.optiune_animatie_2.UseVisualStyleBackColor = True
        '
        'optiune_animatie_1
        '
        Me.optiune_animatie_1.AutoSize = True
        Me.optiune_animatie_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_animatie_1.Location = New System.Drawing.Point(14, 31)
        Me.optiune_animatie_1.Name = "optiune_animatie_1"
        Me.optiune_animatie_1.Size = New System.Drawing.Size(57, 17)
        Me.optiune_animatie_1.TabIndex = 0
        Me.optiune_animatie_1.Text = "Rapid"
        Me.optiune_animatie_1.UseVisualStyleBackColor = True
        '
        'frame_tip_joc
        '
        Me.frame_tip_joc.BackColor = System.Drawing.Color.Transparent
        Me.frame_tip_joc.Controls.Add(Me.optiune_joc_1)
        Me.frame_tip_joc.Controls.Add(Me.optiune_joc_2)
        Me.frame_tip_joc.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_tip_joc.Location = New System.Drawing.Point(453, 12)
        Me.frame_tip_joc.Name = "frame_tip_joc"
        Me.frame_tip_joc.Size = New System.Drawing.Size(322, 71)
        Me.frame_tip_joc.TabIndex = 1235
        Me.frame_tip_joc.TabStop = False
        Me.frame_tip_joc.Text = "Tipul jocului"
        '
        'optiune_joc_1
        '
        Me.optiune_joc_1.AutoSize = True
        Me.optiune_joc_1.Checked = True
        Me.optiune_joc_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_joc_1.Location = New System.Drawing.Point(22, 22)
        Me.optiune_joc_1.Name = "optiune_joc_1"
        Me.optiune_joc_1.Size = New System.Drawing.Size(96, 17)
        Me.optiune_joc_1.TabIndex = 1
        Me.optiune_joc_1.TabStop = True
        Me.optiune_joc_1.Text = "Joc tip 1-8-1"
        Me.optiune_joc_1.UseVisualStyleBackColor = True
        '
        'optiune_joc_2
        '
        Me.optiune_joc_2.AutoSize = True
        Me.optiune_joc_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_joc_2.Location = New System.Drawing.Point(22, 45)
        Me.optiune_joc_2.Name = "optiune_joc_2"
        Me.optiune_joc_2.Size = New System.Drawing.Size(96, 17)
        Me.optiune_joc_2.TabIndex = 0
        Me.optiune_joc_2.Text = "Joc tip 8-1-8"
        Me.optiune_joc_2.UseVisualStyleBackColor = True
        '
        'frame_punctare
        '
        Me.frame_punctare.BackColor = System.Drawing.Color.Transparent
        Me.frame_punctare.Controls.Add(Me.optiune_punctare_2)
        Me.frame_punctare.Controls.Add(Me.optiune_punctare_1)
        Me.frame_punctare.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_punctare.Location = New System.Drawing.Point(12, 12)
        Me.frame_punctare.Name = "frame_punctare"
        Me.frame_punctare.Size = New System.Drawing.Size(409, 71)
        Me.frame_punctare.TabIndex = 1234
        Me.frame_punctare.TabStop = False
        Me.frame_punctare.Text = "Punctaj"
        '
        'optiune_punctare_2
        '
        Me.optiune_punctare_2.AutoSize = True
        Me.optiune_punctare_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_punctare_2.Location = New System.Drawing.Point(22, 45)
        Me.optiune_punctare_2.Name = "optiune_punctare_2"
        Me.optiune_punctare_2.Size = New System.Drawing.Size(204, 17)
        Me.optiune_punctare_2.TabIndex = 1
        Me.optiune_punctare_2.Text = "(n+5), unde " & Global.Microsoft.VisualBasic.ChrW(34) & "n" & Global.Microsoft.VisualBasic.ChrW(34) & " - maini licitate "
        Me.optiune_punctare_2.UseVisualStyleBackColor = True
        '
        'optiune_punctare_1
        '
        Me.optiune_punctare_1.AutoSize = True
        Me.optiune_punctare_1.Checked = True
        Me.optiune_punctare_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiune_punctare_1.Location = New System.Drawing.Point(22, 22)
        Me.optiune_punctare_1.Name = "optiune_punctare_1"
        Me.optiune_punctare_1.Size = New System.Drawing.Size(211, 17)
        Me.optiune_punctare_1.TabIndex = 0
        Me.optiune_punctare_1.TabStop = True
        Me.optiune_punctare_1.Text = "(2n+1), unde " & Global.Microsoft.VisualBasic.ChrW(34) & "n" & Global.Microsoft.VisualBasic.ChrW(34) & " - maini licitate "
        Me.optiune_punctare_1.UseVisualStyleBackColor = True
        '
        'forma_optiuni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(789, 361)
        Me.Controls.Add(Me.picture_carti_1)
        Me.Controls.Add(Me.picture_carti_2)
        Me.Controls.Add(Me.picture_carti_3)
        Me.Controls.Add(Me.picture_carti_4)
        Me.Controls.Add(Me.picture_carti_5)
        Me.Controls.Add(Me.picture_carti_6)
        Me.Controls.Add(Me.picture_carti_7)
        Me.Controls.Add(Me.picture_carti_8)
        Me.Controls.Add(Me.picture_carti_9)
        Me.Controls.Add(Me.picture_carti_10)
        Me.Controls.Add(Me.picture_carti_11)
        Me.Controls.Add(Me.picture_carti_12)
        Me.Controls.Add(Me.picture_carti_13)
        Me.Controls.Add(Me.picture_carti_14)
        Me.Controls.Add(Me.picture_carti_15)
        Me.Controls.Add(Me.picture_carti_16)
        Me.Controls.Add(Me.picture_carti_17)
        Me.Controls.Add(Me.picture_carti_18)
        Me.Controls.Add(Me.picture_carti_19)
        Me.Controls.Add(Me.picture_carti_20)
        Me.Controls.Add(Me.picture_carti_21)
        Me.Controls.Add(Me.picture_carti_22)
        Me.Controls.Add(Me.picture_carti_23)
        Me.Controls.Add(Me.picture_carti_24)
        Me.Controls.Add(Me.picture_carti_25)
        Me.Controls.Add(Me.picture_carti_26)
        Me.Controls.Add(Me.picture_carti_27)
        Me.Controls.Add(Me.picture_carti_28)
        Me.Controls.Add(Me.picture_carti_29)
        Me.Controls.Add(Me.picture_carti_30)
        Me.Controls.Add(Me.picture_carti_31)
        Me.Controls.Add(Me.picture_carti_32)
        Me.Controls.Add(Me.picture_carti_33)
        Me.Controls.Add(Me.picture_carti_34)
        Me.Controls.Add(Me.picture_carti_35)
        Me.Controls.Add(Me.picture_carti_36)
        Me.Controls.Add(Me.picture_carti_37)
        Me.Controls.Add(Me.picture_carti_38)
        Me.Controls.Add(Me.picture_carti_39)
        Me.Controls.Add(Me.picture_carti_40)
        Me.Controls.Add(Me.picture_carti_41)
        Me.Controls.Add(Me.picture_carti_42)
        Me.Controls.Add(Me.picture_carti_43)
        Me.Controls.Add(Me.picture_carti_44)
        Me.Controls.Add(Me.picture_carti_45)
        Me.Controls.Add(Me.picture_carti_46)
        Me.Controls.Add(Me.picture_carti_47)
        Me.Controls.Add(Me.picture_carti_48)
        Me.Controls.Add(Me.picture_carti_49)
        Me.Controls.Add(Me.picture_carti_50)
        Me.Controls.Add(Me.picture_carti_51)
        Me.Controls.Add(Me.picture_carti_52)
        Me.Controls.Add(Me.picture_carti_53)
        Me.Controls.Add(Me.picture_carti_54)
        Me.Controls.Add(Me.picture_carti_55)
        Me.Controls.Add(Me.frame_reguli)
        Me.Controls.Add(Me.buton_salvare_optiuni)
        Me.Controls.Add(Me.buton_ok_optiuni)
        Me.Controls.Add(Me.buton_anulare_optiuni)
        Me.Controls.Add(Me.frame_nume_jucatori)
        Me.Controls.Add(Me.frame_animatie)
        Me.Controls.Add(Me.frame_tip_joc)
        Me.Controls.Add(Me.frame_punctare)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "forma_optiuni"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Personalizare"
        CType(Me.picture_carti_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_carti_55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frame_reguli.ResumeLayout(False)
        Me.frame_reguli.PerformLayout()
        Me.frame_nume_jucatori.ResumeLayout(False)
        Me.frame_nume_jucatori.PerformLayout()
        Me.frame_animatie.ResumeLayout(False)
        Me.frame_animatie.PerformLayout()
        Me.frame_tip_joc.ResumeLayout(False)
        Me.frame_tip_joc.PerformLayout()
        Me.frame_punctare.ResumeLayout(False)
        Me.frame_punctare.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picture_carti_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_6 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_7 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_8 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_9 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_10 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_11 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_12 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_13 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_14 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_15 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_16 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_17 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_18 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_19 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_20 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_21 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_22 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_23 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_24 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_25 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_26 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_27 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_28 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_29 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_30 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_31 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_32 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_33 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_34 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_35 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_36 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_37 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_38 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_39 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_40 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_41 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_42 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_43 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_44 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_45 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_46 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_47 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_48 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_49 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_50 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_51 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_52 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_53 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_54 As System.Windows.Forms.PictureBox
    Friend WithEvents picture_carti_55 As System.Windows.Forms.PictureBox
    Friend WithEvents frame_reguli As System.Windows.Forms.GroupBox
    Friend WithEvents optiune_viteza As System.Windows.Forms.CheckBox
    Friend WithEvents optiune_repetare As System.Windows.Forms.CheckBox
    Friend WithEvents optiune_joc_frunte As System.Windows.Forms.CheckBox
    Friend WithEvents optiune_premiere As System.Windows.Forms.CheckBox
    Friend WithEvents buton_salvare_optiuni As System.Windows.Forms.Button
    Friend WithEvents buton_ok_optiuni As System.Windows.Forms.Button
    Friend WithEvents buton_anulare_optiuni As System.Windows.Forms.Button
    Friend WithEvents frame_nume_jucatori As System.Windows.Forms.GroupBox
    Friend WithEvents text_nume_jucatori_6 As System.Windows.Forms.TextBox
    Friend WithEvents label_nume_jucatori_6 As System.Windows.Forms.Label
    Friend WithEvents text_nume_jucatori_5 As System.Windows.Forms.TextBox
    Friend WithEvents label_nume_jucatori_5 As System.Windows.Forms.Label
    Friend WithEvents text_nume_jucatori_4 As System.Windows.Forms.TextBox
    Friend WithEvents label_nume_jucatori_4 As System.Windows.Forms.Label
    Friend WithEvents text_nume_jucatori_3 As System.Windows.Forms.TextBox
    Friend WithEvents label_nume_jucatori_3 As System.Windows.Forms.Label
    Friend WithEvents text_nume_jucatori_2 As System.Windows.Forms.TextBox
    Friend WithEvents text_nume_jucatori_1 As System.Windows.Forms.TextBox
    Friend WithEvents label_nume_jucatori_2 As System.Windows.Forms.Label
    Friend WithEvents label_nume_jucatori_1 As System.Windows.Forms.Label
    Friend WithEvents frame_animatie As System.Windows.Forms.GroupBox
    Friend WithEvents optiune_animatie_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optiune_animatie_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optiune_animatie_1 As System.Windows.Forms.RadioButton
    Friend WithEvents frame_tip_joc As System.Windows.Forms.GroupBox
    Friend WithEvents optiune_joc_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optiune_joc_2 As System.Windows.Forms.RadioButton
    Friend WithEvents frame_punctare As System.Windows.Forms.GroupBox
    Friend WithEvents optiune_punctare_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optiune_punctare_1 As System.Windows.Forms.RadioButton
End Class
