<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class soiled2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(soiled2))
        Me.GunaLabel17 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel16 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSTB2COINS = New System.Windows.Forms.TextBox()
        Me.FNSTB250 = New System.Windows.Forms.TextBox()
        Me.soiledclsbtn2 = New System.Windows.Forms.Button()
        Me.FNSTB220 = New System.Windows.Forms.TextBox()
        Me.GunaLabel15 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel14 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSTB210 = New System.Windows.Forms.TextBox()
        Me.GunaLabel13 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSTB21H = New System.Windows.Forms.TextBox()
        Me.GunaLabel12 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSTB22H = New System.Windows.Forms.TextBox()
        Me.FNSLTN2 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSP2RESET = New Guna.UI.WinForms.GunaButton()
        Me.GunaLabel26 = New Guna.UI.WinForms.GunaLabel()
        Me.SP2P2 = New Guna.UI.WinForms.GunaLinePanel()
        Me.FNSL2COINS = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL210 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL220 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL250 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL21H = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL22H = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL25H = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL22K = New Guna.UI.WinForms.GunaLabel()
        Me.FNSTB25H = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GunaLabel1 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSLTV2 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel11 = New Guna.UI.WinForms.GunaLabel()
        Me.SP2 = New System.Windows.Forms.Panel()
        Me.FNSTB22K = New System.Windows.Forms.TextBox()
        Me.GunaLabel10 = New Guna.UI.WinForms.GunaLabel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.GunaLabel9 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel6 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel5 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel4 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel8 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel3 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel7 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel2 = New Guna.UI.WinForms.GunaLabel()
        Me.SP2P2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SP2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GunaLabel17
        '
        Me.GunaLabel17.AutoSize = True
        Me.GunaLabel17.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel17.Location = New System.Drawing.Point(141, 188)
        Me.GunaLabel17.Name = "GunaLabel17"
        Me.GunaLabel17.Size = New System.Drawing.Size(20, 20)
        Me.GunaLabel17.TabIndex = 45
        Me.GunaLabel17.Text = "="
        '
        'GunaLabel16
        '
        Me.GunaLabel16.AutoSize = True
        Me.GunaLabel16.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel16.Location = New System.Drawing.Point(141, 56)
        Me.GunaLabel16.Name = "GunaLabel16"
        Me.GunaLabel16.Size = New System.Drawing.Size(20, 20)
        Me.GunaLabel16.TabIndex = 44
        Me.GunaLabel16.Text = "="
        '
        'FNSTB2COINS
        '
        Me.FNSTB2COINS.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB2COINS.Location = New System.Drawing.Point(3, 157)
        Me.FNSTB2COINS.MaxLength = 8
        Me.FNSTB2COINS.Name = "FNSTB2COINS"
        Me.FNSTB2COINS.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB2COINS.TabIndex = 7
        Me.FNSTB2COINS.Text = "0"
        '
        'FNSTB250
        '
        Me.FNSTB250.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB250.Location = New System.Drawing.Point(3, 91)
        Me.FNSTB250.MaxLength = 8
        Me.FNSTB250.Name = "FNSTB250"
        Me.FNSTB250.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB250.TabIndex = 4
        Me.FNSTB250.Text = "0"
        '
        'soiledclsbtn2
        '
        Me.soiledclsbtn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.soiledclsbtn2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.soiledclsbtn2.Image = CType(resources.GetObject("soiledclsbtn2.Image"), System.Drawing.Image)
        Me.soiledclsbtn2.Location = New System.Drawing.Point(265, 1)
        Me.soiledclsbtn2.Name = "soiledclsbtn2"
        Me.soiledclsbtn2.Size = New System.Drawing.Size(18, 18)
        Me.soiledclsbtn2.TabIndex = 53
        Me.soiledclsbtn2.UseVisualStyleBackColor = False
        '
        'FNSTB220
        '
        Me.FNSTB220.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB220.Location = New System.Drawing.Point(3, 113)
        Me.FNSTB220.MaxLength = 8
        Me.FNSTB220.Name = "FNSTB220"
        Me.FNSTB220.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB220.TabIndex = 5
        Me.FNSTB220.Text = "0"
        '
        'GunaLabel15
        '
        Me.GunaLabel15.AutoSize = True
        Me.GunaLabel15.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel15.Location = New System.Drawing.Point(141, 80)
        Me.GunaLabel15.Name = "GunaLabel15"
        Me.GunaLabel15.Size = New System.Drawing.Size(20, 20)
        Me.GunaLabel15.TabIndex = 43
        Me.GunaLabel15.Text = "="
        '
        'GunaLabel14
        '
        Me.GunaLabel14.AutoSize = True
        Me.GunaLabel14.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel14.Location = New System.Drawing.Point(141, 102)
        Me.GunaLabel14.Name = "GunaLabel14"
        Me.GunaLabel14.Size = New System.Drawing.Size(20, 20)
        Me.GunaLabel14.TabIndex = 42
        Me.GunaLabel14.Text = "="
        '
        'FNSTB210
        '
        Me.FNSTB210.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB210.Location = New System.Drawing.Point(3, 135)
        Me.FNSTB210.MaxLength = 8
        Me.FNSTB210.Name = "FNSTB210"
        Me.FNSTB210.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB210.TabIndex = 6
        Me.FNSTB210.Text = "0"
        '
        'GunaLabel13
        '
        Me.GunaLabel13.AutoSize = True
        Me.GunaLabel13.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel13.Location = New System.Drawing.Point(141, 124)
        Me.GunaLabel13.Name = "GunaLabel13"
        Me.GunaLabel13.Size = New System.Drawing.Size(20, 20)
        Me.GunaLabel13.TabIndex = 41
        Me.GunaLabel13.Text = "="
        '
        'FNSTB21H
        '
        Me.FNSTB21H.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB21H.Location = New System.Drawing.Point(3, 69)
        Me.FNSTB21H.MaxLength = 8
        Me.FNSTB21H.Name = "FNSTB21H"
        Me.FNSTB21H.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB21H.TabIndex = 3
        Me.FNSTB21H.Text = "0"
        '
        'GunaLabel12
        '
        Me.GunaLabel12.AutoSize = True
        Me.GunaLabel12.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel12.Location = New System.Drawing.Point(141, 146)
        Me.GunaLabel12.Name = "GunaLabel12"
        Me.GunaLabel12.Size = New System.Drawing.Size(20, 20)
        Me.GunaLabel12.TabIndex = 40
        Me.GunaLabel12.Text = "="
        '
        'FNSTB22H
        '
        Me.FNSTB22H.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB22H.Location = New System.Drawing.Point(3, 47)
        Me.FNSTB22H.MaxLength = 8
        Me.FNSTB22H.Name = "FNSTB22H"
        Me.FNSTB22H.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB22H.TabIndex = 2
        Me.FNSTB22H.Text = "0"
        '
        'FNSLTN2
        '
        Me.FNSLTN2.AutoSize = True
        Me.FNSLTN2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FNSLTN2.ForeColor = System.Drawing.Color.Red
        Me.FNSLTN2.Location = New System.Drawing.Point(72, 232)
        Me.FNSLTN2.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.FNSLTN2.Name = "FNSLTN2"
        Me.FNSLTN2.Size = New System.Drawing.Size(11, 12)
        Me.FNSLTN2.TabIndex = 49
        Me.FNSLTN2.Text = "0"
        Me.FNSLTN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FNSP2RESET
        '
        Me.FNSP2RESET.AnimationHoverSpeed = 0.07!
        Me.FNSP2RESET.AnimationSpeed = 0.03!
        Me.FNSP2RESET.BaseColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.FNSP2RESET.BorderColor = System.Drawing.Color.Black
        Me.FNSP2RESET.FocusedColor = System.Drawing.Color.Empty
        Me.FNSP2RESET.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FNSP2RESET.ForeColor = System.Drawing.Color.Black
        Me.FNSP2RESET.Image = Nothing
        Me.FNSP2RESET.ImageSize = New System.Drawing.Size(20, 20)
        Me.FNSP2RESET.Location = New System.Drawing.Point(86, 252)
        Me.FNSP2RESET.Name = "FNSP2RESET"
        Me.FNSP2RESET.OnHoverBaseColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FNSP2RESET.OnHoverBorderColor = System.Drawing.Color.Black
        Me.FNSP2RESET.OnHoverForeColor = System.Drawing.Color.Black
        Me.FNSP2RESET.OnHoverImage = Nothing
        Me.FNSP2RESET.OnPressedColor = System.Drawing.Color.Black
        Me.FNSP2RESET.Size = New System.Drawing.Size(35, 16)
        Me.FNSP2RESET.TabIndex = 27
        Me.FNSP2RESET.TabStop = False
        Me.FNSP2RESET.Text = "Reset"
        Me.FNSP2RESET.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GunaLabel26
        '
        Me.GunaLabel26.AutoSize = True
        Me.GunaLabel26.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel26.Location = New System.Drawing.Point(4, 229)
        Me.GunaLabel26.Name = "GunaLabel26"
        Me.GunaLabel26.Size = New System.Drawing.Size(52, 20)
        Me.GunaLabel26.TabIndex = 47
        Me.GunaLabel26.Text = "Total :"
        Me.GunaLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SP2P2
        '
        Me.SP2P2.BackColor = System.Drawing.Color.LemonChiffon
        Me.SP2P2.Controls.Add(Me.FNSL2COINS)
        Me.SP2P2.Controls.Add(Me.FNSL210)
        Me.SP2P2.Controls.Add(Me.FNSL220)
        Me.SP2P2.Controls.Add(Me.FNSL250)
        Me.SP2P2.Controls.Add(Me.FNSL21H)
        Me.SP2P2.Controls.Add(Me.FNSL22H)
        Me.SP2P2.Controls.Add(Me.FNSL25H)
        Me.SP2P2.Controls.Add(Me.FNSL22K)
        Me.SP2P2.LineColor = System.Drawing.Color.Black
        Me.SP2P2.LineStyle = System.Windows.Forms.BorderStyle.None
        Me.SP2P2.Location = New System.Drawing.Point(159, 32)
        Me.SP2P2.Name = "SP2P2"
        Me.SP2P2.Size = New System.Drawing.Size(121, 190)
        Me.SP2P2.TabIndex = 46
        '
        'FNSL2COINS
        '
        Me.FNSL2COINS.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL2COINS.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL2COINS.Location = New System.Drawing.Point(0, 156)
        Me.FNSL2COINS.Name = "FNSL2COINS"
        Me.FNSL2COINS.Size = New System.Drawing.Size(120, 20)
        Me.FNSL2COINS.TabIndex = 7
        Me.FNSL2COINS.Text = "0"
        Me.FNSL2COINS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL210
        '
        Me.FNSL210.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL210.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL210.Location = New System.Drawing.Point(0, 136)
        Me.FNSL210.Name = "FNSL210"
        Me.FNSL210.Size = New System.Drawing.Size(120, 20)
        Me.FNSL210.TabIndex = 6
        Me.FNSL210.Text = "0"
        Me.FNSL210.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL220
        '
        Me.FNSL220.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL220.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL220.Location = New System.Drawing.Point(0, 114)
        Me.FNSL220.Name = "FNSL220"
        Me.FNSL220.Size = New System.Drawing.Size(120, 20)
        Me.FNSL220.TabIndex = 5
        Me.FNSL220.Text = "0"
        Me.FNSL220.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL250
        '
        Me.FNSL250.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL250.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL250.Location = New System.Drawing.Point(0, 92)
        Me.FNSL250.Name = "FNSL250"
        Me.FNSL250.Size = New System.Drawing.Size(120, 20)
        Me.FNSL250.TabIndex = 4
        Me.FNSL250.Text = "0"
        Me.FNSL250.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL21H
        '
        Me.FNSL21H.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL21H.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL21H.Location = New System.Drawing.Point(0, 70)
        Me.FNSL21H.Name = "FNSL21H"
        Me.FNSL21H.Size = New System.Drawing.Size(120, 20)
        Me.FNSL21H.TabIndex = 3
        Me.FNSL21H.Text = "0"
        Me.FNSL21H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL22H
        '
        Me.FNSL22H.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL22H.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL22H.Location = New System.Drawing.Point(0, 48)
        Me.FNSL22H.Name = "FNSL22H"
        Me.FNSL22H.Size = New System.Drawing.Size(120, 20)
        Me.FNSL22H.TabIndex = 2
        Me.FNSL22H.Text = "0"
        Me.FNSL22H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL25H
        '
        Me.FNSL25H.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL25H.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL25H.Location = New System.Drawing.Point(0, 26)
        Me.FNSL25H.Name = "FNSL25H"
        Me.FNSL25H.Size = New System.Drawing.Size(120, 20)
        Me.FNSL25H.TabIndex = 1
        Me.FNSL25H.Text = "0"
        Me.FNSL25H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL22K
        '
        Me.FNSL22K.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL22K.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL22K.Location = New System.Drawing.Point(0, 4)
        Me.FNSL22K.Name = "FNSL22K"
        Me.FNSL22K.Size = New System.Drawing.Size(120, 20)
        Me.FNSL22K.TabIndex = 0
        Me.FNSL22K.Text = "0"
        Me.FNSL22K.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSTB25H
        '
        Me.FNSTB25H.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB25H.Location = New System.Drawing.Point(3, 25)
        Me.FNSTB25H.MaxLength = 8
        Me.FNSTB25H.Name = "FNSTB25H"
        Me.FNSTB25H.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB25H.TabIndex = 1
        Me.FNSTB25H.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel1.Controls.Add(Me.soiledclsbtn2)
        Me.Panel1.Controls.Add(Me.GunaLabel1)
        Me.Panel1.Controls.Add(Me.FNSLTV2)
        Me.Panel1.Controls.Add(Me.FNSLTN2)
        Me.Panel1.Controls.Add(Me.FNSP2RESET)
        Me.Panel1.Controls.Add(Me.GunaLabel26)
        Me.Panel1.Controls.Add(Me.SP2P2)
        Me.Panel1.Controls.Add(Me.GunaLabel17)
        Me.Panel1.Controls.Add(Me.GunaLabel16)
        Me.Panel1.Controls.Add(Me.GunaLabel15)
        Me.Panel1.Controls.Add(Me.GunaLabel14)
        Me.Panel1.Controls.Add(Me.GunaLabel13)
        Me.Panel1.Controls.Add(Me.GunaLabel12)
        Me.Panel1.Controls.Add(Me.GunaLabel11)
        Me.Panel1.Controls.Add(Me.SP2)
        Me.Panel1.Controls.Add(Me.GunaLabel10)
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.GunaLabel9)
        Me.Panel1.Controls.Add(Me.GunaLabel6)
        Me.Panel1.Controls.Add(Me.GunaLabel5)
        Me.Panel1.Controls.Add(Me.GunaLabel4)
        Me.Panel1.Controls.Add(Me.GunaLabel8)
        Me.Panel1.Controls.Add(Me.GunaLabel3)
        Me.Panel1.Controls.Add(Me.GunaLabel7)
        Me.Panel1.Controls.Add(Me.GunaLabel2)
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 280)
        Me.Panel1.TabIndex = 55
        '
        'GunaLabel1
        '
        Me.GunaLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GunaLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GunaLabel1.Location = New System.Drawing.Point(1, 1)
        Me.GunaLabel1.Name = "GunaLabel1"
        Me.GunaLabel1.Size = New System.Drawing.Size(284, 18)
        Me.GunaLabel1.TabIndex = 52
        Me.GunaLabel1.Text = "Counting of Soiled Notes"
        Me.GunaLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FNSLTV2
        '
        Me.FNSLTV2.Font = New System.Drawing.Font("Segoe UI", 12.25!, System.Drawing.FontStyle.Bold)
        Me.FNSLTV2.Location = New System.Drawing.Point(127, 229)
        Me.FNSLTV2.Name = "FNSLTV2"
        Me.FNSLTV2.Size = New System.Drawing.Size(153, 35)
        Me.FNSLTV2.TabIndex = 50
        Me.FNSLTV2.Text = "0"
        Me.FNSLTV2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GunaLabel11
        '
        Me.GunaLabel11.AutoSize = True
        Me.GunaLabel11.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel11.Location = New System.Drawing.Point(141, 168)
        Me.GunaLabel11.Name = "GunaLabel11"
        Me.GunaLabel11.Size = New System.Drawing.Size(20, 20)
        Me.GunaLabel11.TabIndex = 39
        Me.GunaLabel11.Text = "="
        '
        'SP2
        '
        Me.SP2.BackColor = System.Drawing.Color.LemonChiffon
        Me.SP2.Controls.Add(Me.FNSTB2COINS)
        Me.SP2.Controls.Add(Me.FNSTB210)
        Me.SP2.Controls.Add(Me.FNSTB220)
        Me.SP2.Controls.Add(Me.FNSTB250)
        Me.SP2.Controls.Add(Me.FNSTB21H)
        Me.SP2.Controls.Add(Me.FNSTB22H)
        Me.SP2.Controls.Add(Me.FNSTB25H)
        Me.SP2.Controls.Add(Me.FNSTB22K)
        Me.SP2.Location = New System.Drawing.Point(68, 33)
        Me.SP2.Name = "SP2"
        Me.SP2.Size = New System.Drawing.Size(69, 180)
        Me.SP2.TabIndex = 29
        '
        'FNSTB22K
        '
        Me.FNSTB22K.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB22K.Location = New System.Drawing.Point(3, 3)
        Me.FNSTB22K.MaxLength = 8
        Me.FNSTB22K.Name = "FNSTB22K"
        Me.FNSTB22K.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB22K.TabIndex = 0
        Me.FNSTB22K.Text = "0"
        '
        'GunaLabel10
        '
        Me.GunaLabel10.AutoSize = True
        Me.GunaLabel10.Font = New System.Drawing.Font("Segoe UI Black", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel10.Location = New System.Drawing.Point(141, 36)
        Me.GunaLabel10.Name = "GunaLabel10"
        Me.GunaLabel10.Size = New System.Drawing.Size(20, 20)
        Me.GunaLabel10.TabIndex = 38
        Me.GunaLabel10.Text = "="
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel12.Location = New System.Drawing.Point(3, 223)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(280, 5)
        Me.Panel12.TabIndex = 37
        '
        'GunaLabel9
        '
        Me.GunaLabel9.AutoSize = True
        Me.GunaLabel9.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel9.Location = New System.Drawing.Point(27, 168)
        Me.GunaLabel9.Name = "GunaLabel9"
        Me.GunaLabel9.Size = New System.Drawing.Size(45, 20)
        Me.GunaLabel9.TabIndex = 36
        Me.GunaLabel9.Text = "10  X"
        '
        'GunaLabel6
        '
        Me.GunaLabel6.AutoSize = True
        Me.GunaLabel6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel6.Location = New System.Drawing.Point(27, 146)
        Me.GunaLabel6.Name = "GunaLabel6"
        Me.GunaLabel6.Size = New System.Drawing.Size(45, 20)
        Me.GunaLabel6.TabIndex = 35
        Me.GunaLabel6.Text = "20  X"
        '
        'GunaLabel5
        '
        Me.GunaLabel5.AutoSize = True
        Me.GunaLabel5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel5.Location = New System.Drawing.Point(27, 124)
        Me.GunaLabel5.Name = "GunaLabel5"
        Me.GunaLabel5.Size = New System.Drawing.Size(45, 20)
        Me.GunaLabel5.TabIndex = 34
        Me.GunaLabel5.Text = "50  X"
        '
        'GunaLabel4
        '
        Me.GunaLabel4.AutoSize = True
        Me.GunaLabel4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel4.Location = New System.Drawing.Point(18, 102)
        Me.GunaLabel4.Name = "GunaLabel4"
        Me.GunaLabel4.Size = New System.Drawing.Size(54, 20)
        Me.GunaLabel4.TabIndex = 33
        Me.GunaLabel4.Text = "100  X"
        '
        'GunaLabel8
        '
        Me.GunaLabel8.AutoSize = True
        Me.GunaLabel8.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel8.Location = New System.Drawing.Point(18, 80)
        Me.GunaLabel8.Name = "GunaLabel8"
        Me.GunaLabel8.Size = New System.Drawing.Size(54, 20)
        Me.GunaLabel8.TabIndex = 32
        Me.GunaLabel8.Text = "200  X"
        '
        'GunaLabel3
        '
        Me.GunaLabel3.AutoSize = True
        Me.GunaLabel3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel3.Location = New System.Drawing.Point(7, 190)
        Me.GunaLabel3.Name = "GunaLabel3"
        Me.GunaLabel3.Size = New System.Drawing.Size(65, 20)
        Me.GunaLabel3.TabIndex = 31
        Me.GunaLabel3.Text = "Coins  X"
        '
        'GunaLabel7
        '
        Me.GunaLabel7.AutoSize = True
        Me.GunaLabel7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel7.Location = New System.Drawing.Point(18, 57)
        Me.GunaLabel7.Name = "GunaLabel7"
        Me.GunaLabel7.Size = New System.Drawing.Size(54, 20)
        Me.GunaLabel7.TabIndex = 30
        Me.GunaLabel7.Text = "500  X"
        '
        'GunaLabel2
        '
        Me.GunaLabel2.AutoSize = True
        Me.GunaLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel2.Location = New System.Drawing.Point(9, 35)
        Me.GunaLabel2.Name = "GunaLabel2"
        Me.GunaLabel2.Size = New System.Drawing.Size(63, 20)
        Me.GunaLabel2.TabIndex = 28
        Me.GunaLabel2.Text = "2000  X"
        '
        'soiled2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.ClientSize = New System.Drawing.Size(304, 300)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "soiled2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Soiled @ Ending"
        Me.SP2P2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.SP2.ResumeLayout(False)
        Me.SP2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GunaLabel17 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel16 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSTB2COINS As System.Windows.Forms.TextBox
    Friend WithEvents FNSTB250 As System.Windows.Forms.TextBox
    Friend WithEvents soiledclsbtn2 As System.Windows.Forms.Button
    Friend WithEvents FNSTB220 As System.Windows.Forms.TextBox
    Friend WithEvents GunaLabel15 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel14 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSTB210 As System.Windows.Forms.TextBox
    Friend WithEvents GunaLabel13 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSTB21H As System.Windows.Forms.TextBox
    Friend WithEvents GunaLabel12 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSTB22H As System.Windows.Forms.TextBox
    Friend WithEvents FNSLTN2 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSP2RESET As Guna.UI.WinForms.GunaButton
    Friend WithEvents GunaLabel26 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents SP2P2 As Guna.UI.WinForms.GunaLinePanel
    Friend WithEvents FNSL2COINS As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL210 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL220 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL250 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL21H As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL22H As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL25H As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL22K As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSTB25H As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GunaLabel1 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSLTV2 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel11 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents SP2 As System.Windows.Forms.Panel
    Friend WithEvents FNSTB22K As System.Windows.Forms.TextBox
    Friend WithEvents GunaLabel10 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents GunaLabel9 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel6 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel5 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel4 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel8 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel3 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel7 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel2 As Guna.UI.WinForms.GunaLabel
End Class
