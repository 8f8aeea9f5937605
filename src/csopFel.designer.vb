<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class csopFel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(csopFel))
        Me.lbl_csopfel = New System.Windows.Forms.Label()
        Me.csoporttext = New System.Windows.Forms.TextBox()
        Me.btn_csopadd = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_csopfel
        '
        Me.lbl_csopfel.AutoSize = True
        Me.lbl_csopfel.Location = New System.Drawing.Point(9, 16)
        Me.lbl_csopfel.Name = "lbl_csopfel"
        Me.lbl_csopfel.Size = New System.Drawing.Size(91, 13)
        Me.lbl_csopfel.TabIndex = 0
        Me.lbl_csopfel.Text = "Kérdéskör neve:"
        '
        'csoporttext
        '
        Me.csoporttext.Location = New System.Drawing.Point(106, 13)
        Me.csoporttext.Name = "csoporttext"
        Me.csoporttext.Size = New System.Drawing.Size(141, 20)
        Me.csoporttext.TabIndex = 1
        '
        'btn_csopadd
        '
        Me.btn_csopadd.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.btn_csopadd.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_csopadd.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.btn_csopadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.btn_csopadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.btn_csopadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_csopadd.ForeColor = System.Drawing.Color.White
        Me.btn_csopadd.Location = New System.Drawing.Point(259, 11)
        Me.btn_csopadd.Name = "btn_csopadd"
        Me.btn_csopadd.Size = New System.Drawing.Size(75, 23)
        Me.btn_csopadd.TabIndex = 2
        Me.btn_csopadd.Text = "Hozzáadás"
        Me.btn_csopadd.UseVisualStyleBackColor = False
        '
        'csopFel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(345, 49)
        Me.Controls.Add(Me.btn_csopadd)
        Me.Controls.Add(Me.csoporttext)
        Me.Controls.Add(Me.lbl_csopfel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "csopFel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Kérdéskör felvitel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents lbl_csopfel As Label
    Private WithEvents csoporttext As TextBox
    Private WithEvents btn_csopadd As Button
End Class
