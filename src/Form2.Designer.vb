<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Private mainMenu1 As System.Windows.Forms.MainMenu

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbMot1 = New System.Windows.Forms.ComboBox()
        Me.cmbMot2 = New System.Windows.Forms.ComboBox()
        Me.cmbMot3 = New System.Windows.Forms.ComboBox()
        Me.cmbAchse1 = New System.Windows.Forms.ComboBox()
        Me.cmbAchse2 = New System.Windows.Forms.ComboBox()
        Me.cmbAchse3 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Reifen1 = New System.Windows.Forms.TextBox()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.Reifen2 = New System.Windows.Forms.TextBox()
        Me.Reifen3 = New System.Windows.Forms.TextBox()
        Me.UE1 = New System.Windows.Forms.Label()
        Me.UE2 = New System.Windows.Forms.Label()
        Me.UE3 = New System.Windows.Forms.Label()
        Me.WEG1 = New System.Windows.Forms.Label()
        Me.UE4 = New System.Windows.Forms.Label()
        Me.WEG4 = New System.Windows.Forms.Label()
        Me.UE7 = New System.Windows.Forms.Label()
        Me.WEG7 = New System.Windows.Forms.Label()
        Me.WEG2 = New System.Windows.Forms.Label()
        Me.UE5 = New System.Windows.Forms.Label()
        Me.WEG5 = New System.Windows.Forms.Label()
        Me.UE8 = New System.Windows.Forms.Label()
        Me.WEG8 = New System.Windows.Forms.Label()
        Me.WEG3 = New System.Windows.Forms.Label()
        Me.UE6 = New System.Windows.Forms.Label()
        Me.WEG6 = New System.Windows.Forms.Label()
        Me.UE9 = New System.Windows.Forms.Label()
        Me.WEG9 = New System.Windows.Forms.Label()
        Me.Umf1 = New System.Windows.Forms.Label()
        Me.Umf2 = New System.Windows.Forms.Label()
        Me.Umf3 = New System.Windows.Forms.Label()
        Me.Reifen4 = New System.Windows.Forms.TextBox()
        Me.Umf4 = New System.Windows.Forms.Label()
        Me.cmbAchse4 = New System.Windows.Forms.ComboBox()
        Me.WEG12 = New System.Windows.Forms.Label()
        Me.UE12 = New System.Windows.Forms.Label()
        Me.WEG11 = New System.Windows.Forms.Label()
        Me.UE11 = New System.Windows.Forms.Label()
        Me.WEG10 = New System.Windows.Forms.Label()
        Me.UE10 = New System.Windows.Forms.Label()
        Me.cmbMot4 = New System.Windows.Forms.ComboBox()
        Me.WEG16 = New System.Windows.Forms.Label()
        Me.UE16 = New System.Windows.Forms.Label()
        Me.WEG15 = New System.Windows.Forms.Label()
        Me.UE15 = New System.Windows.Forms.Label()
        Me.WEG14 = New System.Windows.Forms.Label()
        Me.UE14 = New System.Windows.Forms.Label()
        Me.WEG13 = New System.Windows.Forms.Label()
        Me.UE13 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(0, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 19)
        Me.Label1.Text = "Ritzel"
        '
        'cmbMot1
        '
        Me.cmbMot1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbMot1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmbMot1.Location = New System.Drawing.Point(0, 58)
        Me.cmbMot1.Name = "cmbMot1"
        Me.cmbMot1.Size = New System.Drawing.Size(45, 20)
        Me.cmbMot1.TabIndex = 1
        '
        'cmbMot2
        '
        Me.cmbMot2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbMot2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmbMot2.Location = New System.Drawing.Point(0, 87)
        Me.cmbMot2.Name = "cmbMot2"
        Me.cmbMot2.Size = New System.Drawing.Size(45, 20)
        Me.cmbMot2.TabIndex = 2
        '
        'cmbMot3
        '
        Me.cmbMot3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbMot3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmbMot3.Location = New System.Drawing.Point(0, 116)
        Me.cmbMot3.Name = "cmbMot3"
        Me.cmbMot3.Size = New System.Drawing.Size(45, 20)
        Me.cmbMot3.TabIndex = 3
        '
        'cmbAchse1
        '
        Me.cmbAchse1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbAchse1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmbAchse1.Location = New System.Drawing.Point(49, 36)
        Me.cmbAchse1.Name = "cmbAchse1"
        Me.cmbAchse1.Size = New System.Drawing.Size(45, 20)
        Me.cmbAchse1.TabIndex = 4
        '
        'cmbAchse2
        '
        Me.cmbAchse2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbAchse2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmbAchse2.Location = New System.Drawing.Point(97, 36)
        Me.cmbAchse2.Name = "cmbAchse2"
        Me.cmbAchse2.Size = New System.Drawing.Size(45, 20)
        Me.cmbAchse2.TabIndex = 5
        '
        'cmbAchse3
        '
        Me.cmbAchse3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbAchse3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmbAchse3.Location = New System.Drawing.Point(145, 36)
        Me.cmbAchse3.Name = "cmbAchse3"
        Me.cmbAchse3.Size = New System.Drawing.Size(45, 20)
        Me.cmbAchse3.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(1, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 19)
        Me.Label2.Text = "Reifen"
        '
        'Reifen1
        '
        Me.Reifen1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Reifen1.ContextMenu = Me.ContextMenu1
        Me.Reifen1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Reifen1.Location = New System.Drawing.Point(49, 0)
        Me.Reifen1.Name = "Reifen1"
        Me.Reifen1.Size = New System.Drawing.Size(47, 19)
        Me.Reifen1.TabIndex = 8
        Me.Reifen1.Text = "27"
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.Add(Me.MenuItem1)
        Me.ContextMenu1.MenuItems.Add(Me.MenuItem2)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Copy"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Paste"
        '
        'Reifen2
        '
        Me.Reifen2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Reifen2.ContextMenu = Me.ContextMenu1
        Me.Reifen2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Reifen2.Location = New System.Drawing.Point(97, 0)
        Me.Reifen2.Name = "Reifen2"
        Me.Reifen2.Size = New System.Drawing.Size(47, 19)
        Me.Reifen2.TabIndex = 9
        Me.Reifen2.Text = "28"
        '
        'Reifen3
        '
        Me.Reifen3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Reifen3.ContextMenu = Me.ContextMenu1
        Me.Reifen3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Reifen3.Location = New System.Drawing.Point(145, 0)
        Me.Reifen3.Name = "Reifen3"
        Me.Reifen3.Size = New System.Drawing.Size(47, 19)
        Me.Reifen3.TabIndex = 10
        Me.Reifen3.Text = "29"
        '
        'UE1
        '
        Me.UE1.BackColor = System.Drawing.SystemColors.Info
        Me.UE1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UE1.Location = New System.Drawing.Point(50, 58)
        Me.UE1.Name = "UE1"
        Me.UE1.Size = New System.Drawing.Size(45, 14)
        Me.UE1.Text = "UE1"
        '
        'UE2
        '
        Me.UE2.BackColor = System.Drawing.SystemColors.Info
        Me.UE2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UE2.Location = New System.Drawing.Point(97, 58)
        Me.UE2.Name = "UE2"
        Me.UE2.Size = New System.Drawing.Size(45, 14)
        Me.UE2.Text = "UE2"
        '
        'UE3
        '
        Me.UE3.BackColor = System.Drawing.SystemColors.Info
        Me.UE3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UE3.Location = New System.Drawing.Point(145, 58)
        Me.UE3.Name = "UE3"
        Me.UE3.Size = New System.Drawing.Size(45, 14)
        Me.UE3.Text = "UE3"
        '
        'WEG1
        '
        Me.WEG1.BackColor = System.Drawing.SystemColors.Control
        Me.WEG1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.WEG1.Location = New System.Drawing.Point(50, 72)
        Me.WEG1.Name = "WEG1"
        Me.WEG1.Size = New System.Drawing.Size(45, 14)
        Me.WEG1.Text = "WEG1"
        '
        'UE4
        '
        Me.UE4.BackColor = System.Drawing.SystemColors.Info
        Me.UE4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UE4.Location = New System.Drawing.Point(50, 87)
        Me.UE4.Name = "UE4"
        Me.UE4.Size = New System.Drawing.Size(45, 14)
        Me.UE4.Text = "UE4"
        '
        'WEG4
        '
        Me.WEG4.BackColor = System.Drawing.SystemColors.Control
        Me.WEG4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.WEG4.Location = New System.Drawing.Point(49, 101)
        Me.WEG4.Name = "WEG4"
        Me.WEG4.Size = New System.Drawing.Size(45, 14)
        Me.WEG4.Text = "WEG4"
        '
        'UE7
        '
        Me.UE7.BackColor = System.Drawing.SystemColors.Info
        Me.UE7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UE7.Location = New System.Drawing.Point(50, 116)
        Me.UE7.Name = "UE7"
        Me.UE7.Size = New System.Drawing.Size(45, 14)
        Me.UE7.Text = "UE7"
        '
        'WEG7
        '
        Me.WEG7.BackColor = System.Drawing.SystemColors.Control
        Me.WEG7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.WEG7.Location = New System.Drawing.Point(50, 130)
        Me.WEG7.Name = "WEG7"
        Me.WEG7.Size = New System.Drawing.Size(45, 14)
        Me.WEG7.Text = "WEG7"
        '
        'WEG2
        '
        Me.WEG2.BackColor = System.Drawing.SystemColors.Control
        Me.WEG2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.WEG2.Location = New System.Drawing.Point(97, 72)
        Me.WEG2.Name = "WEG2"
        Me.WEG2.Size = New System.Drawing.Size(45, 14)
        Me.WEG2.Text = "WEG2"
        '
        'UE5
        '
        Me.UE5.BackColor = System.Drawing.SystemColors.Info
        Me.UE5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UE5.Location = New System.Drawing.Point(97, 87)
        Me.UE5.Name = "UE5"
        Me.UE5.Size = New System.Drawing.Size(45, 14)
        Me.UE5.Text = "UE5"
        '
        'WEG5
        '
        Me.WEG5.BackColor = System.Drawing.SystemColors.Control
        Me.WEG5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.WEG5.Location = New System.Drawing.Point(97, 101)
        Me.WEG5.Name = "WEG5"
        Me.WEG5.Size = New System.Drawing.Size(45, 14)
        Me.WEG5.Text = "WEG5"
        '
        'UE8
        '
        Me.UE8.BackColor = System.Drawing.SystemColors.Info
        Me.UE8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UE8.Location = New System.Drawing.Point(97, 116)
        Me.UE8.Name = "UE8"
        Me.UE8.Size = New System.Drawing.Size(45, 14)
        Me.UE8.Text = "UE8"
        '
        'WEG8
        '
        Me.WEG8.BackColor = System.Drawing.SystemColors.Control
        Me.WEG8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.WEG8.Location = New System.Drawing.Point(97, 130)
        Me.WEG8.Name = "WEG8"
        Me.WEG8.Size = New System.Drawing.Size(45, 14)
        Me.WEG8.Text = "WEG8"
        '
        'WEG3
        '
        Me.WEG3.BackColor = System.Drawing.SystemColors.Control
        Me.WEG3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.WEG3.Location = New System.Drawing.Point(145, 72)
        Me.WEG3.Name = "WEG3"
        Me.WEG3.Size = New System.Drawing.Size(45, 14)
        Me.WEG3.Text = "WEG3"
        '
        'UE6
        '
        Me.UE6.BackColor = System.Drawing.SystemColors.Info
        Me.UE6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UE6.Location = New System.Drawing.Point(145, 86)
        Me.UE6.Name = "UE6"
        Me.UE6.Size = New System.Drawing.Size(45, 14)
        Me.UE6.Text = "UE6"
        '
        'WEG6
        '
        Me.WEG6.BackColor = System.Drawing.SystemColors.Control
        Me.WEG6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.WEG6.Location = New System.Drawing.Point(145, 101)
        Me.WEG6.Name = "WEG6"
        Me.WEG6.Size = New System.Drawing.Size(45, 14)
        Me.WEG6.Text = "WEG6"
        '
        'UE9
        '
        Me.UE9.BackColor = System.Drawing.SystemColors.Info
        Me.UE9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UE9.Location = New System.Drawing.Point(145, 116)
        Me.UE9.Name = "UE9"
        Me.UE9.Size = New System.Drawing.Size(45, 14)
        Me.UE9.Text = "UE9"
        '
        'WEG9
        '
        Me.WEG9.BackColor = System.Drawing.SystemColors.Control
        Me.WEG9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.WEG9.Location = New System.Drawing.Point(145, 130)
        Me.WEG9.Name = "WEG9"
        Me.WEG9.Size = New System.Drawing.Size(45, 14)
        Me.WEG9.Text = "WEG9"
        '
        'Umf1
        '
        Me.Umf1.BackColor = System.Drawing.SystemColors.Info
        Me.Umf1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Umf1.Location = New System.Drawing.Point(49, 20)
        Me.Umf1.Name = "Umf1"
        Me.Umf1.Size = New System.Drawing.Size(45, 14)
        Me.Umf1.Text = "Umf1"
        '
        'Umf2
        '
        Me.Umf2.BackColor = System.Drawing.SystemColors.Info
        Me.Umf2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Umf2.Location = New System.Drawing.Point(97, 20)
        Me.Umf2.Name = "Umf2"
        Me.Umf2.Size = New System.Drawing.Size(45, 14)
        Me.Umf2.Text = "Umf2"
        '
        'Umf3
        '
        Me.Umf3.BackColor = System.Drawing.SystemColors.Info
        Me.Umf3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Umf3.Location = New System.Drawing.Point(145, 20)
        Me.Umf3.Name = "Umf3"
        Me.Umf3.Size = New System.Drawing.Size(45, 14)
        Me.Umf3.Text = "Umf3"
        '
        'Reifen4
        '
        Me.Reifen4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Reifen4.ContextMenu = Me.ContextMenu1
        Me.Reifen4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Reifen4.Location = New System.Drawing.Point(193, 0)
        Me.Reifen4.Name = "Reifen4"
        Me.Reifen4.Size = New System.Drawing.Size(47, 19)
        Me.Reifen4.TabIndex = 23
        Me.Reifen4.Text = "29"
        '
        'Umf4
        '
        Me.Umf4.BackColor = System.Drawing.SystemColors.Info
        Me.Umf4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Umf4.Location = New System.Drawing.Point(193, 20)
        Me.Umf4.Name = "Umf4"
        Me.Umf4.Size = New System.Drawing.Size(45, 14)
        Me.Umf4.Text = "Umf4"
        '
        'cmbAchse4
        '
        Me.cmbAchse4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbAchse4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.cmbAchse4.Location = New System.Drawing.Point(193, 36)
        Me.cmbAchse4.Name = "cmbAchse4"
        Me.cmbAchse4.Size = New System.Drawing.Size(45, 20)
        Me.cmbAchse4.TabIndex = 49
        '
        'WEG12
        '
        Me.WEG12.BackColor = System.Drawing.SystemColors.Control
        Me.WEG12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.WEG12.Location = New System.Drawing.Point(193, 130)
        Me.WEG12.Name = "WEG12"
        Me.WEG12.Size = New System.Drawing.Size(45, 14)
        Me.WEG12.Text = "WEG12"
        '
        'UE12
        '
        Me.UE12.BackColor = System.Drawing.SystemColors.Info
        Me.UE12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.UE12.Location = New System.Drawing.Point(193, 116)
        Me.UE12.Name = "UE12"
        Me.UE12.Size = New System.Drawing.Size(45, 14)
        Me.UE12.Text = "UE12"
        '
        'WEG11
        '
        Me.WEG11.BackColor = System.Drawing.SystemColors.Control
        Me.WEG11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.WEG11.Location = New System.Drawing.Point(193, 101)
        Me.WEG11.Name = "WEG11"
        Me.WEG11.Size = New System.Drawing.Size(45, 14)
        Me.WEG11.Text = "WEG11"
        '
        'UE11
        '
        Me.UE11.BackColor = System.Drawing.SystemColors.Info
        Me.UE11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.UE11.Location = New System.Drawing.Point(193, 86)
        Me.UE11.Name = "UE11"
        Me.UE11.Size = New System.Drawing.Size(45, 14)
        Me.UE11.Text = "UE11"
        '
        'WEG10
        '
        Me.WEG10.BackColor = System.Drawing.SystemColors.Control
        Me.WEG10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.WEG10.Location = New System.Drawing.Point(193, 72)
        Me.WEG10.Name = "WEG10"
        Me.WEG10.Size = New System.Drawing.Size(45, 14)
        Me.WEG10.Text = "WEG10"
        '
        'UE10
        '
        Me.UE10.BackColor = System.Drawing.SystemColors.Info
        Me.UE10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.UE10.Location = New System.Drawing.Point(193, 58)
        Me.UE10.Name = "UE10"
        Me.UE10.Size = New System.Drawing.Size(45, 14)
        Me.UE10.Text = "UE10"
        '
        'cmbMot4
        '
        Me.cmbMot4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbMot4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.cmbMot4.Location = New System.Drawing.Point(0, 145)
        Me.cmbMot4.Name = "cmbMot4"
        Me.cmbMot4.Size = New System.Drawing.Size(45, 20)
        Me.cmbMot4.TabIndex = 62
        '
        'WEG16
        '
        Me.WEG16.BackColor = System.Drawing.SystemColors.Control
        Me.WEG16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.WEG16.ForeColor = System.Drawing.Color.Red
        Me.WEG16.Location = New System.Drawing.Point(193, 159)
        Me.WEG16.Name = "WEG16"
        Me.WEG16.Size = New System.Drawing.Size(45, 14)
        Me.WEG16.Text = "WEG16"
        '
        'UE16
        '
        Me.UE16.BackColor = System.Drawing.SystemColors.Info
        Me.UE16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.UE16.ForeColor = System.Drawing.Color.Red
        Me.UE16.Location = New System.Drawing.Point(193, 145)
        Me.UE16.Name = "UE16"
        Me.UE16.Size = New System.Drawing.Size(45, 14)
        Me.UE16.Text = "UE16"
        '
        'WEG15
        '
        Me.WEG15.BackColor = System.Drawing.SystemColors.Control
        Me.WEG15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.WEG15.Location = New System.Drawing.Point(145, 159)
        Me.WEG15.Name = "WEG15"
        Me.WEG15.Size = New System.Drawing.Size(45, 14)
        Me.WEG15.Text = "WEG15"
        '
        'UE15
        '
        Me.UE15.BackColor = System.Drawing.SystemColors.Info
        Me.UE15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.UE15.Location = New System.Drawing.Point(145, 145)
        Me.UE15.Name = "UE15"
        Me.UE15.Size = New System.Drawing.Size(45, 14)
        Me.UE15.Text = "UE15"
        '
        'WEG14
        '
        Me.WEG14.BackColor = System.Drawing.SystemColors.Control
        Me.WEG14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.WEG14.Location = New System.Drawing.Point(97, 159)
        Me.WEG14.Name = "WEG14"
        Me.WEG14.Size = New System.Drawing.Size(45, 14)
        Me.WEG14.Text = "WEG14"
        '
        'UE14
        '
        Me.UE14.BackColor = System.Drawing.SystemColors.Info
        Me.UE14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.UE14.Location = New System.Drawing.Point(97, 145)
        Me.UE14.Name = "UE14"
        Me.UE14.Size = New System.Drawing.Size(45, 14)
        Me.UE14.Text = "UE14"
        '
        'WEG13
        '
        Me.WEG13.BackColor = System.Drawing.SystemColors.Control
        Me.WEG13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.WEG13.Location = New System.Drawing.Point(50, 159)
        Me.WEG13.Name = "WEG13"
        Me.WEG13.Size = New System.Drawing.Size(45, 14)
        Me.WEG13.Text = "WEG13"
        '
        'UE13
        '
        Me.UE13.BackColor = System.Drawing.SystemColors.Info
        Me.UE13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.UE13.Location = New System.Drawing.Point(50, 145)
        Me.UE13.Name = "UE13"
        Me.UE13.Size = New System.Drawing.Size(45, 14)
        Me.UE13.Text = "UE13"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.WEG16)
        Me.Controls.Add(Me.UE16)
        Me.Controls.Add(Me.WEG15)
        Me.Controls.Add(Me.UE15)
        Me.Controls.Add(Me.WEG14)
        Me.Controls.Add(Me.UE14)
        Me.Controls.Add(Me.WEG13)
        Me.Controls.Add(Me.UE13)
        Me.Controls.Add(Me.cmbMot4)
        Me.Controls.Add(Me.WEG12)
        Me.Controls.Add(Me.UE12)
        Me.Controls.Add(Me.WEG11)
        Me.Controls.Add(Me.UE11)
        Me.Controls.Add(Me.WEG10)
        Me.Controls.Add(Me.UE10)
        Me.Controls.Add(Me.cmbAchse4)
        Me.Controls.Add(Me.Umf4)
        Me.Controls.Add(Me.Reifen4)
        Me.Controls.Add(Me.Umf3)
        Me.Controls.Add(Me.Umf2)
        Me.Controls.Add(Me.Umf1)
        Me.Controls.Add(Me.WEG9)
        Me.Controls.Add(Me.UE9)
        Me.Controls.Add(Me.WEG6)
        Me.Controls.Add(Me.UE6)
        Me.Controls.Add(Me.WEG3)
        Me.Controls.Add(Me.WEG8)
        Me.Controls.Add(Me.UE8)
        Me.Controls.Add(Me.WEG5)
        Me.Controls.Add(Me.UE5)
        Me.Controls.Add(Me.WEG2)
        Me.Controls.Add(Me.WEG7)
        Me.Controls.Add(Me.UE7)
        Me.Controls.Add(Me.WEG4)
        Me.Controls.Add(Me.UE4)
        Me.Controls.Add(Me.WEG1)
        Me.Controls.Add(Me.UE3)
        Me.Controls.Add(Me.UE2)
        Me.Controls.Add(Me.UE1)
        Me.Controls.Add(Me.Reifen3)
        Me.Controls.Add(Me.Reifen2)
        Me.Controls.Add(Me.Reifen1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbAchse3)
        Me.Controls.Add(Me.cmbAchse2)
        Me.Controls.Add(Me.cmbAchse1)
        Me.Controls.Add(Me.cmbMot3)
        Me.Controls.Add(Me.cmbMot2)
        Me.Controls.Add(Me.cmbMot1)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form2"
        Me.Text = "Tabelle"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbMot1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMot2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMot3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAchse1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAchse2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAchse3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Reifen1 As System.Windows.Forms.TextBox
    Friend WithEvents Reifen2 As System.Windows.Forms.TextBox
    Friend WithEvents Reifen3 As System.Windows.Forms.TextBox
    Friend WithEvents UE1 As System.Windows.Forms.Label
    Friend WithEvents UE2 As System.Windows.Forms.Label
    Friend WithEvents UE3 As System.Windows.Forms.Label
    Friend WithEvents WEG1 As System.Windows.Forms.Label
    Friend WithEvents UE4 As System.Windows.Forms.Label
    Friend WithEvents WEG4 As System.Windows.Forms.Label
    Friend WithEvents UE7 As System.Windows.Forms.Label
    Friend WithEvents WEG7 As System.Windows.Forms.Label
    Friend WithEvents WEG2 As System.Windows.Forms.Label
    Friend WithEvents UE5 As System.Windows.Forms.Label
    Friend WithEvents WEG5 As System.Windows.Forms.Label
    Friend WithEvents UE8 As System.Windows.Forms.Label
    Friend WithEvents WEG8 As System.Windows.Forms.Label
    Friend WithEvents WEG3 As System.Windows.Forms.Label
    Friend WithEvents UE6 As System.Windows.Forms.Label
    Friend WithEvents WEG6 As System.Windows.Forms.Label
    Friend WithEvents UE9 As System.Windows.Forms.Label
    Friend WithEvents WEG9 As System.Windows.Forms.Label
    Friend WithEvents Umf1 As System.Windows.Forms.Label
    Friend WithEvents Umf2 As System.Windows.Forms.Label
    Friend WithEvents Umf3 As System.Windows.Forms.Label
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Reifen4 As System.Windows.Forms.TextBox
    Friend WithEvents Umf4 As System.Windows.Forms.Label
    Friend WithEvents cmbAchse4 As System.Windows.Forms.ComboBox
    Friend WithEvents WEG12 As System.Windows.Forms.Label
    Friend WithEvents UE12 As System.Windows.Forms.Label
    Friend WithEvents WEG11 As System.Windows.Forms.Label
    Friend WithEvents UE11 As System.Windows.Forms.Label
    Friend WithEvents WEG10 As System.Windows.Forms.Label
    Friend WithEvents UE10 As System.Windows.Forms.Label
    Friend WithEvents cmbMot4 As System.Windows.Forms.ComboBox
    Friend WithEvents WEG16 As System.Windows.Forms.Label
    Friend WithEvents UE16 As System.Windows.Forms.Label
    Friend WithEvents WEG15 As System.Windows.Forms.Label
    Friend WithEvents UE15 As System.Windows.Forms.Label
    Friend WithEvents WEG14 As System.Windows.Forms.Label
    Friend WithEvents UE14 As System.Windows.Forms.Label
    Friend WithEvents WEG13 As System.Windows.Forms.Label
    Friend WithEvents UE13 As System.Windows.Forms.Label
End Class
