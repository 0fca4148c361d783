<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Alcograph
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Alcograph))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.poid = New System.Windows.Forms.ComboBox
        Me.sex1 = New System.Windows.Forms.RadioButton
        Me.sex2 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.heure1 = New System.Windows.Forms.ComboBox
        Me.vol1 = New System.Windows.Forms.ComboBox
        Me.boisson1 = New System.Windows.Forms.ComboBox
        Me.heure2 = New System.Windows.Forms.ComboBox
        Me.vol2 = New System.Windows.Forms.ComboBox
        Me.boisson2 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.heure3 = New System.Windows.Forms.ComboBox
        Me.heure4 = New System.Windows.Forms.ComboBox
        Me.heure5 = New System.Windows.Forms.ComboBox
        Me.vol3 = New System.Windows.Forms.ComboBox
        Me.vol4 = New System.Windows.Forms.ComboBox
        Me.vol5 = New System.Windows.Forms.ComboBox
        Me.boisson3 = New System.Windows.Forms.ComboBox
        Me.boisson4 = New System.Windows.Forms.ComboBox
        Me.boisson5 = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem1.Text = "Menu"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Help"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "Reset"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Quit"
        '
        'poid
        '
        Me.poid.Location = New System.Drawing.Point(164, 117)
        Me.poid.Name = "poid"
        Me.poid.Size = New System.Drawing.Size(62, 22)
        Me.poid.TabIndex = 0
        '
        'sex1
        '
        Me.sex1.Checked = True
        Me.sex1.Location = New System.Drawing.Point(44, 118)
        Me.sex1.Name = "sex1"
        Me.sex1.Size = New System.Drawing.Size(33, 20)
        Me.sex1.TabIndex = 1
        Me.sex1.Text = "H"
        '
        'sex2
        '
        Me.sex2.Location = New System.Drawing.Point(74, 118)
        Me.sex2.Name = "sex2"
        Me.sex2.Size = New System.Drawing.Size(34, 19)
        Me.sex2.TabIndex = 2
        Me.sex2.TabStop = False
        Me.sex2.Text = "F"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(123, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 20)
        Me.Label1.Text = "Poid :"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(9, 119)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 20)
        Me.Label2.Text = "Sex :"
        '
        'heure1
        '
        Me.heure1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.heure1.Location = New System.Drawing.Point(3, 169)
        Me.heure1.Name = "heure1"
        Me.heure1.Size = New System.Drawing.Size(75, 20)
        Me.heure1.TabIndex = 5
        '
        'vol1
        '
        Me.vol1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.vol1.Location = New System.Drawing.Point(83, 169)
        Me.vol1.Name = "vol1"
        Me.vol1.Size = New System.Drawing.Size(52, 20)
        Me.vol1.TabIndex = 6
        '
        'boisson1
        '
        Me.boisson1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.boisson1.Location = New System.Drawing.Point(140, 169)
        Me.boisson1.Name = "boisson1"
        Me.boisson1.Size = New System.Drawing.Size(96, 20)
        Me.boisson1.TabIndex = 7
        '
        'heure2
        '
        Me.heure2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.heure2.Location = New System.Drawing.Point(3, 188)
        Me.heure2.Name = "heure2"
        Me.heure2.Size = New System.Drawing.Size(75, 20)
        Me.heure2.TabIndex = 8
        '
        'vol2
        '
        Me.vol2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.vol2.Location = New System.Drawing.Point(83, 188)
        Me.vol2.Name = "vol2"
        Me.vol2.Size = New System.Drawing.Size(52, 20)
        Me.vol2.TabIndex = 9
        '
        'boisson2
        '
        Me.boisson2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.boisson2.Location = New System.Drawing.Point(140, 188)
        Me.boisson2.Name = "boisson2"
        Me.boisson2.Size = New System.Drawing.Size(96, 20)
        Me.boisson2.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(3, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 27)
        Me.Label3.Text = "Heure de  la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "consommation"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(85, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.Text = "Quantité"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(145, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 17)
        Me.Label5.Text = "Type de boisson"
        '
        'heure3
        '
        Me.heure3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.heure3.Location = New System.Drawing.Point(3, 206)
        Me.heure3.Name = "heure3"
        Me.heure3.Size = New System.Drawing.Size(75, 20)
        Me.heure3.TabIndex = 14
        '
        'heure4
        '
        Me.heure4.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.heure4.Location = New System.Drawing.Point(3, 225)
        Me.heure4.Name = "heure4"
        Me.heure4.Size = New System.Drawing.Size(75, 20)
        Me.heure4.TabIndex = 15
        '
        'heure5
        '
        Me.heure5.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.heure5.Location = New System.Drawing.Point(3, 244)
        Me.heure5.Name = "heure5"
        Me.heure5.Size = New System.Drawing.Size(75, 20)
        Me.heure5.TabIndex = 16
        '
        'vol3
        '
        Me.vol3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.vol3.Location = New System.Drawing.Point(83, 206)
        Me.vol3.Name = "vol3"
        Me.vol3.Size = New System.Drawing.Size(52, 20)
        Me.vol3.TabIndex = 17
        '
        'vol4
        '
        Me.vol4.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.vol4.Location = New System.Drawing.Point(83, 225)
        Me.vol4.Name = "vol4"
        Me.vol4.Size = New System.Drawing.Size(52, 20)
        Me.vol4.TabIndex = 18
        '
        'vol5
        '
        Me.vol5.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.vol5.Location = New System.Drawing.Point(83, 244)
        Me.vol5.Name = "vol5"
        Me.vol5.Size = New System.Drawing.Size(52, 20)
        Me.vol5.TabIndex = 19
        '
        'boisson3
        '
        Me.boisson3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.boisson3.Location = New System.Drawing.Point(140, 206)
        Me.boisson3.Name = "boisson3"
        Me.boisson3.Size = New System.Drawing.Size(96, 20)
        Me.boisson3.TabIndex = 20
        '
        'boisson4
        '
        Me.boisson4.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.boisson4.Location = New System.Drawing.Point(140, 225)
        Me.boisson4.Name = "boisson4"
        Me.boisson4.Size = New System.Drawing.Size(96, 20)
        Me.boisson4.TabIndex = 21
        '
        'boisson5
        '
        Me.boisson5.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.boisson5.Location = New System.Drawing.Point(140, 244)
        Me.boisson5.Name = "boisson5"
        Me.boisson5.Size = New System.Drawing.Size(96, 20)
        Me.boisson5.TabIndex = 22
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 268)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Alcograph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.boisson5)
        Me.Controls.Add(Me.boisson4)
        Me.Controls.Add(Me.boisson3)
        Me.Controls.Add(Me.vol5)
        Me.Controls.Add(Me.vol4)
        Me.Controls.Add(Me.vol3)
        Me.Controls.Add(Me.heure5)
        Me.Controls.Add(Me.heure4)
        Me.Controls.Add(Me.heure3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.boisson2)
        Me.Controls.Add(Me.vol2)
        Me.Controls.Add(Me.heure2)
        Me.Controls.Add(Me.boisson1)
        Me.Controls.Add(Me.vol1)
        Me.Controls.Add(Me.heure1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sex2)
        Me.Controls.Add(Me.sex1)
        Me.Controls.Add(Me.poid)
        Me.Menu = Me.mainMenu1
        Me.Name = "Alcograph"
        Me.Text = "Alcograph 1.0"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents poid As System.Windows.Forms.ComboBox
    Friend WithEvents sex1 As System.Windows.Forms.RadioButton
    Friend WithEvents sex2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents heure1 As System.Windows.Forms.ComboBox
    Friend WithEvents vol1 As System.Windows.Forms.ComboBox
    Friend WithEvents boisson1 As System.Windows.Forms.ComboBox
    Friend WithEvents heure2 As System.Windows.Forms.ComboBox
    Friend WithEvents vol2 As System.Windows.Forms.ComboBox
    Friend WithEvents boisson2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents heure3 As System.Windows.Forms.ComboBox
    Friend WithEvents heure4 As System.Windows.Forms.ComboBox
    Friend WithEvents heure5 As System.Windows.Forms.ComboBox
    Friend WithEvents vol3 As System.Windows.Forms.ComboBox
    Friend WithEvents vol4 As System.Windows.Forms.ComboBox
    Friend WithEvents vol5 As System.Windows.Forms.ComboBox
    Friend WithEvents boisson3 As System.Windows.Forms.ComboBox
    Friend WithEvents boisson4 As System.Windows.Forms.ComboBox
    Friend WithEvents boisson5 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
