<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class forma_top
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
        Me.label_coloana_3 = New System.Windows.Forms.Label()
        Me.label_coloana_4 = New System.Windows.Forms.Label()
        Me.label_coloana_5 = New System.Windows.Forms.Label()
        Me.label_coloana_6 = New System.Windows.Forms.Label()
        Me.label_rand_1 = New System.Windows.Forms.Label()
        Me.label_punctaj_maxim_3 = New System.Windows.Forms.Label()
        Me.label_punctaj_maxim_4 = New System.Windows.Forms.Label()
        Me.label_punctaj_maxim_5 = New System.Windows.Forms.Label()
        Me.label_punctaj_maxim_6 = New System.Windows.Forms.Label()
        Me.label_rand_2 = New System.Windows.Forms.Label()
        Me.label_nume_jucator_3 = New System.Windows.Forms.Label()
        Me.label_nume_jucator_4 = New System.Windows.Forms.Label()
        Me.label_nume_jucator_5 = New System.Windows.Forms.Label()
        Me.label_nume_jucator_6 = New System.Windows.Forms.Label()
        Me.label_rand_3 = New System.Windows.Forms.Label()
        Me.label_victorii_3 = New System.Windows.Forms.Label()
        Me.label_victorii_4 = New System.Windows.Forms.Label()
        Me.label_victorii_5 = New System.Windows.Forms.Label()
        Me.label_victorii_6 = New System.Windows.Forms.Label()
        Me.label_rand_4 = New System.Windows.Forms.Label()
        Me.label_infrangeri_3 = New System.Windows.Forms.Label()
        Me.label_infrangeri_4 = New System.Windows.Forms.Label()
        Me.label_infrangeri_5 = New System.Windows.Forms.Label()
        Me.label_infrangeri_6 = New System.Windows.Forms.Label()
        Me.label_rand_5 = New System.Windows.Forms.Label()
        Me.label_intrerupte_3 = New System.Windows.Forms.Label()
        Me.label_intrerupte_4 = New System.Windows.Forms.Label()
        Me.label_intrerupte_5 = New System.Windows.Forms.Label()
        Me.label_intrerupte_6 = New System.Windows.Forms.Label()
        Me.label_rand_6 = New System.Windows.Forms.Label()
        Me.label_total_jocuri_3 = New System.Windows.Forms.Label()
        Me.label_total_jocuri_4 = New System.Windows.Forms.Label()
        Me.label_total_jocuri_5 = New System.Windows.Forms.Label()
        Me.label_total_jocuri_6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'label_coloana_3
        '
        Me.label_coloana_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_coloana_3.Location = New System.Drawing.Point(140, 12)
        Me.label_coloana_3.Name = "label_coloana_3"
        Me.label_coloana_3.Size = New System.Drawing.Size(95, 20)
        Me.label_coloana_3.TabIndex = 0
        Me.label_coloana_3.Text = "3 jucatori"
        Me.label_coloana_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_coloana_4
        '
        Me.label_coloana_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_coloana_4.Location = New System.Drawing.Point(240, 12)
        Me.label_coloana_4.Name = "label_coloana_4"
        Me.label_coloana_4.Size = New System.Drawing.Size(95, 20)
        Me.label_coloana_4.TabIndex = 1
        Me.label_coloana_4.Text = "4 jucatori"
        Me.label_coloana_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_coloana_5
        '
        Me.label_coloana_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_coloana_5.Location = New System.Drawing.Point(340, 12)
        Me.label_coloana_5.Name = "label_coloana_5"
        Me.label_coloana_5.Size = New System.Drawing.Size(95, 20)
        Me.label_coloana_5.TabIndex = 2
        Me.label_coloana_5.Text = "5 jucatori"
        Me.label_coloana_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_coloana_6
        '
        Me.label_coloana_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_coloana_6.Location = New System.Drawing.Point(440, 12)
        Me.label_coloana_6.Name = "label_coloana_6"
        Me.label_coloana_6.Size = New System.Drawing.Size(95, 20)
        Me.label_coloana_6.TabIndex = 3
        Me.label_coloana_6.Text = "6 jucatori"
        Me.label_coloana_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_rand_1
        '
        Me.label_rand_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_rand_1.Location = New System.Drawing.Point(12, 40)
        Me.label_rand_1.Name = "label_rand_1"
        Me.label_rand_1.Size = New System.Drawing.Size(125, 20)
        Me.label_rand_1.TabIndex = 4
        Me.label_rand_1.Text = "Punctaj maxim"
        Me.label_rand_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label_punctaj_maxim_3
        '
        Me.label_punctaj_maxim_3.Location = New System.Drawing.Point(140, 40)
        Me.label_punctaj_maxim_3.Name = "label_punctaj_maxim_3"
        Me.label_punctaj_maxim_3.Size = New System.Drawing.Size(95, 20)
        Me.label_punctaj_maxim_3.TabIndex = 5
        Me.label_punctaj_maxim_3.Text = "0"
        Me.label_punctaj_maxim_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_punctaj_maxim_4
        '
        Me.label_punctaj_maxim_4.Location = New System.Drawing.Point(240, 40)
        Me.label_punctaj_maxim_4.Name = "label_punctaj_maxim_4"
        Me.label_punctaj_maxim_4.Size = New System.Drawing.Size(95, 20)
        Me.label_punctaj_maxim_4.TabIndex = 6
        Me.label_punctaj_maxim_4.Text = "0"
        Me.label_punctaj_maxim_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_punctaj_maxim_5
        '
        Me.label_punctaj_maxim_5.Location = New System.Drawing.Point(340, 40)
        Me.label_punctaj_maxim_5.Name = "label_punctaj_maxim_5"
        Me.label_punctaj_maxim_5.Size = New System.Drawing.Size(95, 20)
        Me.label_punctaj_maxim_5.TabIndex = 7
        Me.label_punctaj_maxim_5.Text = "0"
        Me.label_punctaj_maxim_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_punctaj_maxim_6
        '
        Me.label_punctaj_maxim_6.Location = New System.Drawing.Point(440, 40)
        Me.label_punctaj_maxim_6.Name = "label_punctaj_maxim_6"
        Me.label_punctaj_maxim_6.Size = New System.Drawing.Size(95, 20)
        Me.label_punctaj_maxim_6.TabIndex = 8
        Me.label_punctaj_maxim_6.Text = "0"
        Me.label_punctaj_maxim_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_rand_2
        '
        Me.label_rand_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_rand_2.Location = New System.Drawing.Point(12, 65)
        Me.label_rand_2.Name = "label_rand_2"
        Me.label_rand_2.Size = New System.Drawing.Size(125, 20)
        Me.label_rand_2.TabIndex = 9
        Me.label_rand_2.Text = "Detinator record"
        Me.label_rand_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label_nume_jucator_3
        '
        Me.label_nume_jucator_3.Location = New System.Drawing.Point(140, 65)
        Me.label_nume_jucator_3.Name = "label_nume_jucator_3"
        Me.label_nume_jucator_3.Size = New System.Drawing.Size(95, 20)
        Me.label_nume_jucator_3.TabIndex = 10
        Me.label_nume_jucator_3.Text = ""
        Me.label_nume_jucator_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_nume_jucator_4
        '
        Me.label_nume_jucator_4.Location = New System.Drawing.Point(240, 65)
        Me.label_nume_jucator_4.Name = "label_nume_jucator_4"
        Me.label_nume_jucator_4.Size = New System.Drawing.Size(95, 20)
        Me.label_nume_jucator_4.TabIndex = 11
        Me.label_nume_jucator_4.Text = ""
        Me.label_nume_jucator_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_nume_jucator_5
        '
        Me.label_nume_jucator_5.Location = New System.Drawing.Point(340, 65)
        Me.label_nume_jucator_5.Name = "label_nume_jucator_5"
        Me.label_nume_jucator_5.Size = New System.Drawing.Size(95, 20)
        Me.label_nume_jucator_5.TabIndex = 12
        Me.label_nume_jucator_5.Text = ""
        Me.label_nume_jucator_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_nume_jucator_6
        '
        Me.label_nume_jucator_6.Location = New System.Drawing.Point(440, 65)
        Me.label_nume_jucator_6.Name = "label_nume_jucator_6"
        Me.label_nume_jucator_6.Size = New System.Drawing.Size(95, 20)
        Me.label_nume_jucator_6.TabIndex = 13
        Me.label_nume_jucator_6.Text = ""
        Me.label_nume_jucator_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_rand_3
        '
        Me.label_rand_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_rand_3.Location = New System.Drawing.Point(12, 90)
        Me.label_rand_3.Name = "label_rand_3"
        Me.label_rand_3.Size = New System.Drawing.Size(125, 20)
        Me.label_rand_3.TabIndex = 14
        Me.label_rand_3.Text = "Victorii"
        Me.label_rand_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label_victorii_3
        '
        Me.label_victorii_3.Location = New System.Drawing.Point(140, 90)
        Me.label_victorii_3.Name = "label_victorii_3"
        Me.label_victorii_3.Size = New System.Drawing.Size(95, 20)
        Me.label_victorii_3.TabIndex = 15
        Me.label_victorii_3.Text = "0"
        Me.label_victorii_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_victorii_4
        '
        Me.label_victorii_4.Location = New System.Drawing.Point(240, 90)
        Me.label_victorii_4.Name = "label_victorii_4"
        Me.label_victorii_4.Size = New System.Drawing.Size(95, 20)
        Me.label_victorii_4.TabIndex = 16
        Me.label_victorii_4.Text = "0"
        Me.label_victorii_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_victorii_5
        '
        Me.label_victorii_5.Location = New System.Drawing.Point(340, 90)
        Me.label_victorii_5.Name = "label_victorii_5"
        Me.label_victorii_5.Size = New System.Drawing.Size(95, 20)
        Me.label_victorii_5.TabIndex = 17
        Me.label_victorii_5.Text = "0"
        Me.label_victorii_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_victorii_6
        '
        Me.label_victorii_6.Location = New System.Drawing.Point(440, 90)
        Me.label_victorii_6.Name = "label_victorii_6"
        Me.label_victorii_6.Size = New System.Drawing.Size(95, 20)
        Me.label_victorii_6.TabIndex = 18
        Me.label_victorii_6.Text = "0"
        Me.label_victorii_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_rand_4
        '
        Me.label_rand_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_rand_4.Location = New System.Drawing.Point(12, 115)
        Me.label_rand_4.Name = "label_rand_4"
        Me.label_rand_4.Size = New System.Drawing.Size(125, 20)
        Me.label_rand_4.TabIndex = 19
        Me.label_rand_4.Text = "Infrangeri"
        Me.label_rand_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label_infrangeri_3
        '
        Me.label_infrangeri_3.Location = New System.Drawing.Point(140, 115)
        Me.label_infrangeri_3.Name = "label_infrangeri_3"
        Me.label_infrangeri_3.Size = New System.Drawing.Size(95, 20)
        Me.label_infrangeri_3.TabIndex = 20
        Me.label_infrangeri_3.Text = "0"
        Me.label_infrangeri_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_infrangeri_4
        '
        Me.label_infrangeri_4.Location = New System.Drawing.Point(240, 115)
        Me.label_infrangeri_4.Name = "label_infrangeri_4"
        Me.label_infrangeri_4.Size = New System.Drawing.Size(95, 20)
        Me.label_infrangeri_4.TabIndex = 21
        Me.label_infrangeri_4.Text = "0"
        Me.label_infrangeri_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_infrangeri_5
        '
        Me.label_infrangeri_5.Location = New System.Drawing.Point(340, 115)
        Me.label_infrangeri_5.Name = "label_infrangeri_5"
        Me.label_infrangeri_5.Size = New System.Drawing.Size(95, 20)
        Me.label_infrangeri_5.TabIndex = 22
        Me.label_infrangeri_5.Text = "0"
        Me.label_infrangeri_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_infrangeri_6
        '
        Me.label_infrangeri_6.Location = New System.Drawing.Point(440, 115)
        Me.label_infrangeri_6.Name = "label_infrangeri_6"
        Me.label_infrangeri_6.Size = New System.Drawing.Size(95, 20)
        Me.label_infrangeri_6.TabIndex = 23
        Me.label_infrangeri_6.Text = "0"
        Me.label_infrangeri_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_rand_5
        '
        Me.label_rand_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_rand_5.Location = New System.Drawing.Point(12, 140)
        Me.label_rand_5.Name = "label_rand_5"
        Me.label_rand_5.Size = New System.Drawing.Size(125, 20)
        Me.label_rand_5.TabIndex = 24
        Me.label_rand_5.Text = "Intrerupte"
        Me.label_rand_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label_intrerupte_3
        '
        Me.label_intrerupte_3.Location = New System.Drawing.Point(140, 140)
        Me.label_intrerupte_3.Name = "label_intrerupte_3"
        Me.label_intrerupte_3.Size = New System.Drawing.Size(95, 20)
        Me.label_intrerupte_3.TabIndex = 25
        Me.label_intrerupte_3.Text = "0"
        Me.label_intrerupte_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_intrerupte_4
        '
        Me.label_intrerupte_4.Location = New System.Drawing.Point(240, 140)
        Me.label_intrerupte_4.Name = "label_intrerupte_4"
        Me.label_intrerupte_4.Size = New System.Drawing.Size(95, 20)
        Me.label_intrerupte_4.TabIndex = 26
        Me.label_intrerupte_4.Text = "0"
        Me.label_intrerupte_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_intrerupte_5
        '
        Me.label_intrerupte_5.Location = New System.Drawing.Point(340, 140)
        Me.label_intrerupte_5.Name = "label_intrerupte_5"
        Me.label_intrerupte_5.Size = New System.Drawing.Size(95, 20)
        Me.label_intrerupte_5.TabIndex = 27
        Me.label_intrerupte_5.Text = "0"
        Me.label_intrerupte_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_intrerupte_6
        '
        Me.label_intrerupte_6.Location = New System.Drawing.Point(440, 140)
        Me.label_intrerupte_6.Name = "label_intrerupte_6"
        Me.label_intrerupte_6.Size = New System.Drawing.Size(95, 20)
        Me.label_intrerupte_6.TabIndex = 28
        Me.label_intrerupte_6.Text = "0"
        Me.label_intrerupte_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_rand_6
        '
        Me.label_rand_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_rand_6.Location = New System.Drawing.Point(12, 165)
        Me.label_rand_6.Name = "label_rand_6"
        Me.label_rand_6.Size = New System.Drawing.Size(125, 20)
        Me.label_rand_6.TabIndex = 29
        Me.label_rand_6.Text = "Total jocuri"
        Me.label_rand_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label_total_jocuri_3
        '
        Me.label_total_jocuri_3.Location = New System.Drawing.Point(140, 165)
        Me.label_total_jocuri_3.Name = "label_total_jocuri_3"
        Me.label_total_jocuri_3.Size = New System.Drawing.Size(95, 20)
        Me.label_total_jocuri_3.TabIndex = 30
        Me.label_total_jocuri_3.Text = "0"
        Me.label_total_jocuri_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_total_jocuri_4
        '
        Me.label_total_jocuri_4.Location = New System.Drawing.Point(240, 165)
        Me.label_total_jocuri_4.Name = "label_total_jocuri_4"
        Me.label_total_jocuri_4.Size = New System.Drawing.Size(95, 20)
        Me.label_total_jocuri_4.TabIndex = 31
        Me.label_total_jocuri_4.Text = "0"
        Me.label_total_jocuri_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_total_jocuri_5
        '
        Me.label_total_jocuri_5.Location = New System.Drawing.Point(340, 165)
        Me.label_total_jocuri_5.Name = "label_total_jocuri_5"
        Me.label_total_jocuri_5.Size = New System.Drawing.Size(95, 20)
        Me.label_total_jocuri_5.TabIndex = 32
        Me.label_total_jocuri_5.Text = "0"
        Me.label_total_jocuri_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label_total_jocuri_6
        '
        Me.label_total_jocuri_6.Location = New System.Drawing.Point(440, 165)
        Me.label_total_jocuri_6.Name = "label_total_jocuri_6"
        Me.label_total_jocuri_6.Size = New System.Drawing.Size(95, 20)
        Me.label_total_jocuri_6.TabIndex = 33
        Me.label_total_jocuri_6.Text = "0"
        Me.label_total_jocuri_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'forma_top
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 200)
        Me.Controls.Add(Me.label_coloana_3)
        Me.Controls.Add(Me.label_coloana_4)
        Me.Controls.Add(Me.label_coloana_5)
        Me.Controls.Add(Me.label_coloana_6)
        Me.Controls.Add(Me.label_rand_1)
        Me.Controls.Add(Me.label_punctaj_maxim_3)
        Me.Controls.Add(Me.label_punctaj_maxim_4)
        Me.Controls.Add(Me.label_punctaj_maxim_5)
        Me.Controls.Add(Me.label_punctaj_maxim_6)
        Me.Controls.Add(Me.label_rand_2)
        Me.Controls.Add(Me.label_nume_jucator_3)
        Me.Controls.Add(Me.label_nume_jucator_4)
        Me.Controls.Add(Me.label_nume_jucator_5)
        Me.Controls.Add(Me.label_nume_jucator_6)
        Me.Controls.Add(Me.label_rand_3)
        Me.Controls.Add(Me.label_victorii_3)
        Me.Controls.Add(Me.label_victorii_4)
        Me.Controls.Add(Me.label_victorii_5)
        Me.Controls.Add(Me.label_victorii_6)
        Me.Controls.Add(Me.label_rand_4)
        Me.Controls.Add(Me.label_infrangeri_3)
        Me.Controls.Add(Me.label_infrangeri_4)
        Me.Controls.Add(Me.label_infrangeri_5)
        Me.Controls.Add(Me.label_infrangeri_6)
        Me.Controls.Add(Me.label_rand_5)
        Me.Controls.Add(Me.label_intrerupte_3)
        Me.Controls.Add(Me.label_intrerupte_4)
        Me.Controls.Add(Me.label_intrerupte_5)
        Me.Controls.Add(Me.label_intrerupte_6)
        Me.Controls.Add(Me.label_rand_6)
        Me.Controls.Add(Me.label_total_jocuri_3)
        Me.Controls.Add(Me.label_total_jocuri_4)
        Me.Controls.Add(Me.label_total_jocuri_5)
        Me.Controls.Add(Me.label_total_jocuri_6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "forma_top"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Statistica"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents label_coloana_3 As System.Windows.Forms.Label
    Friend WithEvents label_coloana_4 As System.Windows.Forms.Label
    Friend WithEvents label_coloana_5 As System.Windows.Forms.Label
    Friend WithEvents label_coloana_6 As System.Windows.Forms.Label
    Friend WithEvents label_rand_1 As System.Windows.Forms.Label
    Friend WithEvents label_punctaj_maxim_3 As System.Windows.Forms.Label
    Friend WithEvents label_punctaj_maxim_4 As System.Windows.Forms.Label
    Friend WithEvents label_punctaj_maxim_5 As System.Windows.Forms.Label
    Friend WithEvents label_punctaj_maxim_6 As System.Windows.Forms.Label
    Friend WithEvents label_rand_2 As System.Windows.Forms.Label
    Friend WithEvents label_nume_jucator_3 As System.Windows.Forms.Label
    Friend WithEvents label_nume_jucator_4 As System.Windows.Forms.Label
    Friend WithEvents label_nume_jucator_5 As System.Windows.Forms.Label
    Friend WithEvents label_nume_jucator_6 As System.Windows.Forms.Label
    Friend WithEvents label_rand_3 As System.Windows.Forms.Label
    Friend WithEvents label_victorii_3 As System.Windows.Forms.Label
    Friend WithEvents label_victorii_4 As System.Windows.Forms.Label
    Friend WithEvents label_victorii_5 As System.Windows.Forms.Label
    Friend WithEvents label_victorii_6 As System.Windows.Forms.Label
    Friend WithEvents label_rand_4 As System.Windows.Forms.Label
    Friend WithEvents label_infrangeri_3 As System.Windows.Forms.Label
    Friend WithEvents label_infrangeri_4 As System.Windows.Forms.Label
    Friend WithEvents label_infrangeri_5 As System.Windows.Forms.Label
    Friend WithEvents label_infrangeri_6 As System.Windows.Forms.Label
    Friend WithEvents label_rand_5 As System.Windows.Forms.Label
    Friend WithEvents label_intrerupte_3 As System.Windows.Forms.Label
    Friend WithEvents label_intrerupte_4 As System.Windows.Forms.Label
    Friend WithEvents label_intrerupte_5 As System.Windows.Forms.Label
    Friend WithEvents label_intrerupte_6 As System.Windows.Forms.Label
    Friend WithEvents label_rand_6 As System.Windows.Forms.Label
    Friend WithEvents label_total_jocuri_3 As System.Windows.Forms.Label
    Friend WithEvents label_total_jocuri_4 As System.Windows.Forms.Label
    Friend WithEvents label_total_jocuri_5 As System.Windows.Forms.Label
    Friend WithEvents label_total_jocuri_6 As System.Windows.Forms.Label
End Class
