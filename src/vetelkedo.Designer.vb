<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vetelkedo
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
        Me.dbBn = New System.Windows.Forms.Button
        Me.kerdesekBn = New System.Windows.Forms.Button
        Me.jatekBn = New System.Windows.Forms.Button
        Me.csopFelBn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'dbBn
        '
        Me.dbBn.Location = New System.Drawing.Point(56, 12)
        Me.dbBn.Name = "dbBn"
        Me.dbBn.Size = New System.Drawing.Size(115, 23)
        Me.dbBn.TabIndex = 0
        Me.dbBn.Text = "Adatbázis"
        Me.dbBn.UseVisualStyleBackColor = True
        '
        'kerdesekBn
        '
        Me.kerdesekBn.Location = New System.Drawing.Point(56, 51)
        Me.kerdesekBn.Name = "kerdesekBn"
        Me.kerdesekBn.Size = New System.Drawing.Size(115, 23)
        Me.kerdesekBn.TabIndex = 1
        Me.kerdesekBn.Text = "Kérdések Felvitele"
        Me.kerdesekBn.UseVisualStyleBackColor = True
        '
        'jatekBn
        '
        Me.jatekBn.Location = New System.Drawing.Point(56, 89)
        Me.jatekBn.Name = "jatekBn"
        Me.jatekBn.Size = New System.Drawing.Size(115, 23)
        Me.jatekBn.TabIndex = 2
        Me.jatekBn.Text = "Játék Indítása"
        Me.jatekBn.UseVisualStyleBackColor = True
        '
        'csopFelBn
        '
        Me.csopFelBn.Location = New System.Drawing.Point(56, 127)
        Me.csopFelBn.Name = "csopFelBn"
        Me.csopFelBn.Size = New System.Drawing.Size(115, 23)
        Me.csopFelBn.TabIndex = 3
        Me.csopFelBn.Text = "Kérdéskör felvitele"
        Me.csopFelBn.UseVisualStyleBackColor = True
        '
        'vetelkedo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(228, 162)
        Me.Controls.Add(Me.csopFelBn)
        Me.Controls.Add(Me.jatekBn)
        Me.Controls.Add(Me.kerdesekBn)
        Me.Controls.Add(Me.dbBn)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(236, 196)
        Me.MinimumSize = New System.Drawing.Size(236, 196)
        Me.Name = "vetelkedo"
        Me.Text = "Vetélkedő"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dbBn As System.Windows.Forms.Button
    Friend WithEvents kerdesekBn As System.Windows.Forms.Button
    Friend WithEvents jatekBn As System.Windows.Forms.Button
    Friend WithEvents csopFelBn As System.Windows.Forms.Button

End Class
