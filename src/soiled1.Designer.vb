<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class soiled1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(soiled1))
        Me.FNSLTV1 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSLTN1 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSP1RESET = New Guna.UI.WinForms.GunaButton()
        Me.GunaLabel26 = New Guna.UI.WinForms.GunaLabel()
        Me.SP1P1 = New Guna.UI.WinForms.GunaLinePanel()
        Me.FNSL1COINS = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL110 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL120 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL150 = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL11H = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL12H = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL15H = New Guna.UI.WinForms.GunaLabel()
        Me.FNSL12K = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel17 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel16 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel15 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel14 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel13 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel12 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel11 = New Guna.UI.WinForms.GunaLabel()
        Me.SP1 = New System.Windows.Forms.Panel()
        Me.FNSTB1COINS = New System.Windows.Forms.TextBox()
        Me.FNSTB110 = New System.Windows.Forms.TextBox()
        Me.FNSTB120 = New System.Windows.Forms.TextBox()
        Me.FNSTB150 = New System.Windows.Forms.TextBox()
        Me.FNSTB11H = New System.Windows.Forms.TextBox()
        Me.FNSTB12H = New System.Windows.Forms.TextBox()
        Me.FNSTB15H = New System.Windows.Forms.TextBox()
        Me.FNSTB12K = New System.Windows.Forms.TextBox()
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
        Me.GunaLabel1 = New Guna.UI.WinForms.GunaLabel()
        Me.soiledclsbtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SP1P1.SuspendLayout()
        Me.SP1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FNSLTV1
        '
        Me.FNSLTV1.Font = New System.Drawing.Font("Segoe UI", 12.25!, System.Drawing.FontStyle.Bold)
        Me.FNSLTV1.Location = New System.Drawing.Point(127, 229)
        Me.FNSLTV1.Name = "FNSLTV1"
        Me.FNSLTV1.Size = New System.Drawing.Size(153, 35)
        Me.FNSLTV1.TabIndex = 50
        Me.FNSLTV1.Text = "0"
        Me.FNSLTV1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FNSLTN1
        '
        Me.FNSLTN1.AutoSize = True
        Me.FNSLTN1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FNSLTN1.ForeColor = System.Drawing.Color.Red
        Me.FNSLTN1.Location = New System.Drawing.Point(72, 232)
        Me.FNSLTN1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.FNSLTN1.Name = "FNSLTN1"
        Me.FNSLTN1.Size = New System.Drawing.Size(11, 12)
        Me.FNSLTN1.TabIndex = 49
        Me.FNSLTN1.Text = "0"
        Me.FNSLTN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FNSP1RESET
        '
        Me.FNSP1RESET.AnimationHoverSpeed = 0.07!
        Me.FNSP1RESET.AnimationSpeed = 0.03!
        Me.FNSP1RESET.BaseColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.FNSP1RESET.BorderColor = System.Drawing.Color.Black
        Me.FNSP1RESET.FocusedColor = System.Drawing.Color.Empty
        Me.FNSP1RESET.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FNSP1RESET.ForeColor = System.Drawing.Color.Black
        Me.FNSP1RESET.Image = Nothing
        Me.FNSP1RESET.ImageSize = New System.Drawing.Size(20, 20)
        Me.FNSP1RESET.Location = New System.Drawing.Point(86, 252)
        Me.FNSP1RESET.Name = "FNSP1RESET"
        Me.FNSP1RESET.OnHoverBaseColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FNSP1RESET.OnHoverBorderColor = System.Drawing.Color.Black
        Me.FNSP1RESET.OnHoverForeColor = System.Drawing.Color.Black
        Me.FNSP1RESET.OnHoverImage = Nothing
        Me.FNSP1RESET.OnPressedColor = System.Drawing.Color.Black
        Me.FNSP1RESET.Size = New System.Drawing.Size(35, 16)
        Me.FNSP1RESET.TabIndex = 27
        Me.FNSP1RESET.TabStop = False
        Me.FNSP1RESET.Text = "Reset"
        Me.FNSP1RESET.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'SP1P1
        '
        Me.SP1P1.BackColor = System.Drawing.Color.LemonChiffon
        Me.SP1P1.Controls.Add(Me.FNSL1COINS)
        Me.SP1P1.Controls.Add(Me.FNSL110)
        Me.SP1P1.Controls.Add(Me.FNSL120)
        Me.SP1P1.Controls.Add(Me.FNSL150)
        Me.SP1P1.Controls.Add(Me.FNSL11H)
        Me.SP1P1.Controls.Add(Me.FNSL12H)
        Me.SP1P1.Controls.Add(Me.FNSL15H)
        Me.SP1P1.Controls.Add(Me.FNSL12K)
        Me.SP1P1.LineColor = System.Drawing.Color.Black
        Me.SP1P1.LineStyle = System.Windows.Forms.BorderStyle.None
        Me.SP1P1.Location = New System.Drawing.Point(159, 32)
        Me.SP1P1.Name = "SP1P1"
        Me.SP1P1.Size = New System.Drawing.Size(121, 190)
        Me.SP1P1.TabIndex = 46
        '
        'FNSL1COINS
        '
        Me.FNSL1COINS.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL1COINS.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL1COINS.Location = New System.Drawing.Point(0, 156)
        Me.FNSL1COINS.Name = "FNSL1COINS"
        Me.FNSL1COINS.Size = New System.Drawing.Size(120, 20)
        Me.FNSL1COINS.TabIndex = 7
        Me.FNSL1COINS.Text = "0"
        Me.FNSL1COINS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL110
        '
        Me.FNSL110.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL110.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL110.Location = New System.Drawing.Point(0, 136)
        Me.FNSL110.Name = "FNSL110"
        Me.FNSL110.Size = New System.Drawing.Size(120, 20)
        Me.FNSL110.TabIndex = 6
        Me.FNSL110.Text = "0"
        Me.FNSL110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL120
        '
        Me.FNSL120.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL120.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL120.Location = New System.Drawing.Point(0, 114)
        Me.FNSL120.Name = "FNSL120"
        Me.FNSL120.Size = New System.Drawing.Size(120, 20)
        Me.FNSL120.TabIndex = 5
        Me.FNSL120.Text = "0"
        Me.FNSL120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL150
        '
        Me.FNSL150.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL150.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL150.Location = New System.Drawing.Point(0, 92)
        Me.FNSL150.Name = "FNSL150"
        Me.FNSL150.Size = New System.Drawing.Size(120, 20)
        Me.FNSL150.TabIndex = 4
        Me.FNSL150.Text = "0"
        Me.FNSL150.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL11H
        '
        Me.FNSL11H.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL11H.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL11H.Location = New System.Drawing.Point(0, 70)
        Me.FNSL11H.Name = "FNSL11H"
        Me.FNSL11H.Size = New System.Drawing.Size(120, 20)
        Me.FNSL11H.TabIndex = 3
        Me.FNSL11H.Text = "0"
        Me.FNSL11H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL12H
        '
        Me.FNSL12H.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL12H.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL12H.Location = New System.Drawing.Point(0, 48)
        Me.FNSL12H.Name = "FNSL12H"
        Me.FNSL12H.Size = New System.Drawing.Size(120, 20)
        Me.FNSL12H.TabIndex = 2
        Me.FNSL12H.Text = "0"
        Me.FNSL12H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL15H
        '
        Me.FNSL15H.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL15H.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL15H.Location = New System.Drawing.Point(0, 26)
        Me.FNSL15H.Name = "FNSL15H"
        Me.FNSL15H.Size = New System.Drawing.Size(120, 20)
        Me.FNSL15H.TabIndex = 1
        Me.FNSL15H.Text = "0"
        Me.FNSL15H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNSL12K
        '
        Me.FNSL12K.BackColor = System.Drawing.Color.LemonChiffon
        Me.FNSL12K.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSL12K.Location = New System.Drawing.Point(0, 4)
        Me.FNSL12K.Name = "FNSL12K"
        Me.FNSL12K.Size = New System.Drawing.Size(120, 20)
        Me.FNSL12K.TabIndex = 0
        Me.FNSL12K.Text = "0"
        Me.FNSL12K.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'SP1
        '
        Me.SP1.BackColor = System.Drawing.Color.LemonChiffon
        Me.SP1.Controls.Add(Me.FNSTB1COINS)
        Me.SP1.Controls.Add(Me.FNSTB110)
        Me.SP1.Controls.Add(Me.FNSTB120)
        Me.SP1.Controls.Add(Me.FNSTB150)
        Me.SP1.Controls.Add(Me.FNSTB11H)
        Me.SP1.Controls.Add(Me.FNSTB12H)
        Me.SP1.Controls.Add(Me.FNSTB15H)
        Me.SP1.Controls.Add(Me.FNSTB12K)
        Me.SP1.Location = New System.Drawing.Point(68, 33)
        Me.SP1.Name = "SP1"
        Me.SP1.Size = New System.Drawing.Size(69, 180)
        Me.SP1.TabIndex = 29
        '
        'FNSTB1COINS
        '
        Me.FNSTB1COINS.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB1COINS.Location = New System.Drawing.Point(3, 157)
        Me.FNSTB1COINS.MaxLength = 8
        Me.FNSTB1COINS.Name = "FNSTB1COINS"
        Me.FNSTB1COINS.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB1COINS.TabIndex = 7
        Me.FNSTB1COINS.Text = "0"
        '
        'FNSTB110
        '
        Me.FNSTB110.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB110.Location = New System.Drawing.Point(3, 135)
        Me.FNSTB110.MaxLength = 8
        Me.FNSTB110.Name = "FNSTB110"
        Me.FNSTB110.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB110.TabIndex = 6
        Me.FNSTB110.Text = "0"
        '
        'FNSTB120
        '
        Me.FNSTB120.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB120.Location = New System.Drawing.Point(3, 113)
        Me.FNSTB120.MaxLength = 8
        Me.FNSTB120.Name = "FNSTB120"
        Me.FNSTB120.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB120.TabIndex = 5
        Me.FNSTB120.Text = "0"
        '
        'FNSTB150
        '
        Me.FNSTB150.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB150.Location = New System.Drawing.Point(3, 91)
        Me.FNSTB150.MaxLength = 8
        Me.FNSTB150.Name = "FNSTB150"
        Me.FNSTB150.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB150.TabIndex = 4
        Me.FNSTB150.Text = "0"
        '
        'FNSTB11H
        '
        Me.FNSTB11H.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB11H.Location = New System.Drawing.Point(3, 69)
        Me.FNSTB11H.MaxLength = 8
        Me.FNSTB11H.Name = "FNSTB11H"
        Me.FNSTB11H.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB11H.TabIndex = 3
        Me.FNSTB11H.Text = "0"
        '
        'FNSTB12H
        '
        Me.FNSTB12H.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB12H.Location = New System.Drawing.Point(3, 47)
        Me.FNSTB12H.MaxLength = 8
        Me.FNSTB12H.Name = "FNSTB12H"
        Me.FNSTB12H.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB12H.TabIndex = 2
        Me.FNSTB12H.Text = "0"
        '
        'FNSTB15H
        '
        Me.FNSTB15H.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB15H.Location = New System.Drawing.Point(3, 25)
        Me.FNSTB15H.MaxLength = 8
        Me.FNSTB15H.Name = "FNSTB15H"
        Me.FNSTB15H.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB15H.TabIndex = 1
        Me.FNSTB15H.Text = "0"
        '
        'FNSTB12K
        '
        Me.FNSTB12K.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!)
        Me.FNSTB12K.Location = New System.Drawing.Point(3, 3)
        Me.FNSTB12K.MaxLength = 8
        Me.FNSTB12K.Name = "FNSTB12K"
        Me.FNSTB12K.Size = New System.Drawing.Size(63, 23)
        Me.FNSTB12K.TabIndex = 0
        Me.FNSTB12K.Text = "0"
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
        'GunaLabel1
        '
        Me.GunaLabel1.BackColor = System.Drawing.Color.GreenYellow
        Me.GunaLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GunaLabel1.Location = New System.Drawing.Point(1, 1)
        Me.GunaLabel1.Name = "GunaLabel1"
        Me.GunaLabel1.Size = New System.Drawing.Size(284, 18)
        Me.GunaLabel1.TabIndex = 52
        Me.GunaLabel1.Text = "Counting of Soiled Notes"
        Me.GunaLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'soiledclsbtn
        '
        Me.soiledclsbtn.BackColor = System.Drawing.Color.GreenYellow
        Me.soiledclsbtn.Image = CType(resources.GetObject("soiledclsbtn.Image"), System.Drawing.Image)
        Me.soiledclsbtn.Location = New System.Drawing.Point(265, 0)
        Me.soiledclsbtn.Margin = New System.Windows.Forms.Padding(0)
        Me.soiledclsbtn.Name = "soiledclsbtn"
        Me.soiledclsbtn.Size = New System.Drawing.Size(18, 18)
        Me.soiledclsbtn.TabIndex = 53
        Me.soiledclsbtn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel1.Controls.Add(Me.soiledclsbtn)
        Me.Panel1.Controls.Add(Me.GunaLabel1)
        Me.Panel1.Controls.Add(Me.FNSLTV1)
        Me.Panel1.Controls.Add(Me.FNSLTN1)
        Me.Panel1.Controls.Add(Me.FNSP1RESET)
        Me.Panel1.Controls.Add(Me.GunaLabel26)
        Me.Panel1.Controls.Add(Me.SP1P1)
        Me.Panel1.Controls.Add(Me.GunaLabel17)
        Me.Panel1.Controls.Add(Me.GunaLabel16)
        Me.Panel1.Controls.Add(Me.GunaLabel15)
        Me.Panel1.Controls.Add(Me.GunaLabel14)
        Me.Panel1.Controls.Add(Me.GunaLabel13)
        Me.Panel1.Controls.Add(Me.GunaLabel12)
        Me.Panel1.Controls.Add(Me.GunaLabel11)
        Me.Panel1.Controls.Add(Me.SP1)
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
        Me.Panel1.TabIndex = 54
        '
        'soiled1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.ClientSize = New System.Drawing.Size(304, 300)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "soiled1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Soiled @ Beginning"
        Me.SP1P1.ResumeLayout(False)
        Me.SP1.ResumeLayout(False)
        Me.SP1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FNSLTV1 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSLTN1 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSP1RESET As Guna.UI.WinForms.GunaButton
    Friend WithEvents GunaLabel26 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents SP1P1 As Guna.UI.WinForms.GunaLinePanel
    Friend WithEvents FNSL1COINS As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL110 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL120 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL150 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL11H As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL12H As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL15H As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNSL12K As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel17 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel16 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel15 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel14 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel13 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel12 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel11 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents SP1 As System.Windows.Forms.Panel
    Friend WithEvents FNSTB1COINS As System.Windows.Forms.TextBox
    Friend WithEvents FNSTB110 As System.Windows.Forms.TextBox
    Friend WithEvents FNSTB120 As System.Windows.Forms.TextBox
    Friend WithEvents FNSTB150 As System.Windows.Forms.TextBox
    Friend WithEvents FNSTB11H As System.Windows.Forms.TextBox
    Friend WithEvents FNSTB12H As System.Windows.Forms.TextBox
    Friend WithEvents FNSTB15H As System.Windows.Forms.TextBox
    Friend WithEvents FNSTB12K As System.Windows.Forms.TextBox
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
    Friend WithEvents GunaLabel1 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents soiledclsbtn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
