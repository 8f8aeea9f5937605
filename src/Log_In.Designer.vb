<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Log_In
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.serverLabel = New System.Windows.Forms.Label
        Me.serverText = New System.Windows.Forms.TextBox
        Me.felhNevLabel = New System.Windows.Forms.Label
        Me.felhNevText = New System.Windows.Forms.TextBox
        Me.pwdLabel = New System.Windows.Forms.Label
        Me.pwdText = New System.Windows.Forms.TextBox
        Me.okBn = New System.Windows.Forms.Button
        Me.cancelBn = New System.Windows.Forms.Button
        Me.dbText = New System.Windows.Forms.TextBox
        Me.dbLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'serverLabel
        '
        Me.serverLabel.AutoSize = True
        Me.serverLabel.Location = New System.Drawing.Point(17, 27)
        Me.serverLabel.Name = "serverLabel"
        Me.serverLabel.Size = New System.Drawing.Size(41, 13)
        Me.serverLabel.TabIndex = 0
        Me.serverLabel.Text = "Server:"
        '
        'serverText
        '
        Me.serverText.Location = New System.Drawing.Point(169, 20)
        Me.serverText.Name = "serverText"
        Me.serverText.Size = New System.Drawing.Size(157, 20)
        Me.serverText.TabIndex = 1
        Me.serverText.Text = "localhost"
        '
        'felhNevLabel
        '
        Me.felhNevLabel.AutoSize = True
        Me.felhNevLabel.Location = New System.Drawing.Point(17, 68)
        Me.felhNevLabel.Name = "felhNevLabel"
        Me.felhNevLabel.Size = New System.Drawing.Size(87, 13)
        Me.felhNevLabel.TabIndex = 2
        Me.felhNevLabel.Text = "Felhasználó név:"
        '
        'felhNevText
        '
        Me.felhNevText.Location = New System.Drawing.Point(169, 61)
        Me.felhNevText.Name = "felhNevText"
        Me.felhNevText.Size = New System.Drawing.Size(157, 20)
        Me.felhNevText.TabIndex = 3
        Me.felhNevText.Text = "root"
        '
        'pwdLabel
        '
        Me.pwdLabel.AutoSize = True
        Me.pwdLabel.Location = New System.Drawing.Point(17, 107)
        Me.pwdLabel.Name = "pwdLabel"
        Me.pwdLabel.Size = New System.Drawing.Size(39, 13)
        Me.pwdLabel.TabIndex = 4
        Me.pwdLabel.Text = "Jelszó:"
        '
        'pwdText
        '
        Me.pwdText.Location = New System.Drawing.Point(169, 100)
        Me.pwdText.Name = "pwdText"
        Me.pwdText.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.pwdText.Size = New System.Drawing.Size(157, 20)
        Me.pwdText.TabIndex = 5
        Me.pwdText.Text = "PASSWORD"
        '
        'okBn
        '
        Me.okBn.Location = New System.Drawing.Point(169, 187)
        Me.okBn.Name = "okBn"
        Me.okBn.Size = New System.Drawing.Size(74, 24)
        Me.okBn.TabIndex = 7
        Me.okBn.Text = "Mehet"
        Me.okBn.UseVisualStyleBackColor = True
        '
        'cancelBn
        '
        Me.cancelBn.Location = New System.Drawing.Point(252, 187)
        Me.cancelBn.Name = "cancelBn"
        Me.cancelBn.Size = New System.Drawing.Size(74, 24)
        Me.cancelBn.TabIndex = 8
        Me.cancelBn.Text = "Mégsem"
        Me.cancelBn.UseVisualStyleBackColor = True
        '
        'dbText
        '
        Me.dbText.Location = New System.Drawing.Point(169, 141)
        Me.dbText.Name = "dbText"
        Me.dbText.Size = New System.Drawing.Size(157, 20)
        Me.dbText.TabIndex = 6
        Me.dbText.Text = "vetelkedo"
        '
        'dbLabel
        '
        Me.dbLabel.AutoSize = True
        Me.dbLabel.Location = New System.Drawing.Point(17, 148)
        Me.dbLabel.Name = "dbLabel"
        Me.dbLabel.Size = New System.Drawing.Size(56, 13)
        Me.dbLabel.TabIndex = 9
        Me.dbLabel.Text = "Adatbázis:"
        '
        'Log_In
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 231)
        Me.Controls.Add(Me.dbLabel)
        Me.Controls.Add(Me.dbText)
        Me.Controls.Add(Me.cancelBn)
        Me.Controls.Add(Me.okBn)
        Me.Controls.Add(Me.pwdText)
        Me.Controls.Add(Me.pwdLabel)
        Me.Controls.Add(Me.felhNevText)
        Me.Controls.Add(Me.felhNevLabel)
        Me.Controls.Add(Me.serverText)
        Me.Controls.Add(Me.serverLabel)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(360, 265)
        Me.MinimumSize = New System.Drawing.Size(360, 265)
        Me.Name = "Log_In"
        Me.Text = "Log_In"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents serverLabel As System.Windows.Forms.Label
    Friend WithEvents serverText As System.Windows.Forms.TextBox
    Friend WithEvents felhNevLabel As System.Windows.Forms.Label
    Friend WithEvents felhNevText As System.Windows.Forms.TextBox
    Friend WithEvents pwdLabel As System.Windows.Forms.Label
    Friend WithEvents pwdText As System.Windows.Forms.TextBox
    Friend WithEvents okBn As System.Windows.Forms.Button
    Friend WithEvents cancelBn As System.Windows.Forms.Button
    Friend WithEvents dbText As System.Windows.Forms.TextBox
    Friend WithEvents dbLabel As System.Windows.Forms.Label
End Class
