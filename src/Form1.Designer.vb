<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.GunaLabel1 = New Guna.UI.WinForms.GunaLabel()
        Me.FNAddSoiledbtn1 = New System.Windows.Forms.Button()
        Me.FNSLSoiled1 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel2 = New Guna.UI.WinForms.GunaLabel()
        Me.FNAddSoiledbtn2 = New System.Windows.Forms.Button()
        Me.FNSLSoiled2 = New Guna.UI.WinForms.GunaLabel()
        Me.SuspendLayout()
        '
        'GunaLabel1
        '
        Me.GunaLabel1.AutoSize = True
        Me.GunaLabel1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.GunaLabel1.Location = New System.Drawing.Point(12, 16)
        Me.GunaLabel1.Name = "GunaLabel1"
        Me.GunaLabel1.Size = New System.Drawing.Size(150, 20)
        Me.GunaLabel1.TabIndex = 0
        Me.GunaLabel1.Text = "Soiled @ Beginning :"
        '
        'FNAddSoiledbtn1
        '
        Me.FNAddSoiledbtn1.BackColor = System.Drawing.Color.RoyalBlue
        Me.FNAddSoiledbtn1.ForeColor = System.Drawing.Color.White
        Me.FNAddSoiledbtn1.Location = New System.Drawing.Point(170, 12)
        Me.FNAddSoiledbtn1.Name = "FNAddSoiledbtn1"
        Me.FNAddSoiledbtn1.Size = New System.Drawing.Size(90, 28)
        Me.FNAddSoiledbtn1.TabIndex = 1
        Me.FNAddSoiledbtn1.Text = "Add Soiled"
        Me.FNAddSoiledbtn1.UseVisualStyleBackColor = False
        '
        'FNSLSoiled1
        '
        Me.FNSLSoiled1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSLSoiled1.Location = New System.Drawing.Point(266, 16)
        Me.FNSLSoiled1.Name = "FNSLSoiled1"
        Me.FNSLSoiled1.Size = New System.Drawing.Size(120, 20)
        Me.FNSLSoiled1.TabIndex = 2
        Me.FNSLSoiled1.Text = "0"
        Me.FNSLSoiled1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GunaLabel2
        '
        Me.GunaLabel2.AutoSize = True
        Me.GunaLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.GunaLabel2.Location = New System.Drawing.Point(12, 54)
        Me.GunaLabel2.Name = "GunaLabel2"
        Me.GunaLabel2.Size = New System.Drawing.Size(150, 20)
        Me.GunaLabel2.TabIndex = 3
        Me.GunaLabel2.Text = "Soiled @ Ending :"
        '
        'FNAddSoiledbtn2
        '
        Me.FNAddSoiledbtn2.BackColor = System.Drawing.Color.RoyalBlue
        Me.FNAddSoiledbtn2.ForeColor = System.Drawing.Color.White
        Me.FNAddSoiledbtn2.Location = New System.Drawing.Point(170, 50)
        Me.FNAddSoiledbtn2.Name = "FNAddSoiledbtn2"
        Me.FNAddSoiledbtn2.Size = New System.Drawing.Size(90, 28)
        Me.FNAddSoiledbtn2.TabIndex = 4
        Me.FNAddSoiledbtn2.Text = "Add Soiled"
        Me.FNAddSoiledbtn2.UseVisualStyleBackColor = False
        '
        'FNSLSoiled2
        '
        Me.FNSLSoiled2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FNSLSoiled2.Location = New System.Drawing.Point(266, 54)
        Me.FNSLSoiled2.Name = "FNSLSoiled2"
        Me.FNSLSoiled2.Size = New System.Drawing.Size(120, 20)
        Me.FNSLSoiled2.TabIndex = 5
        Me.FNSLSoiled2.Text = "0"
        Me.FNSLSoiled2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(400, 92)
        Me.Controls.Add(Me.GunaLabel1)
        Me.Controls.Add(Me.FNAddSoiledbtn1)
        Me.Controls.Add(Me.FNSLSoiled1)
        Me.Controls.Add(Me.GunaLabel2)
        Me.Controls.Add(Me.FNAddSoiledbtn2)
        Me.Controls.Add(Me.FNSLSoiled2)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CashTallyOne"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GunaLabel1 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNAddSoiledbtn1 As System.Windows.Forms.Button
    Friend WithEvents FNSLSoiled1 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel2 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents FNAddSoiledbtn2 As System.Windows.Forms.Button
    Friend WithEvents FNSLSoiled2 As Guna.UI.WinForms.GunaLabel
End Class
