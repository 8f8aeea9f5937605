<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Jatek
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
        Me.scorePanel = New System.Windows.Forms.Panel
        Me.csopLabel = New System.Windows.Forms.Label
        Me.kerdesLabel = New System.Windows.Forms.Label
        Me.valasz1Bn = New System.Windows.Forms.Button
        Me.valasz2Bn = New System.Windows.Forms.Button
        Me.valasz3Bn = New System.Windows.Forms.Button
        Me.valasz4Bn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'scorePanel
        '
        Me.scorePanel.Location = New System.Drawing.Point(12, 12)
        Me.scorePanel.Name = "scorePanel"
        Me.scorePanel.Size = New System.Drawing.Size(410, 200)
        Me.scorePanel.TabIndex = 0
        '
        'csopLabel
        '
        Me.csopLabel.AutoSize = True
        Me.csopLabel.Location = New System.Drawing.Point(12, 222)
        Me.csopLabel.Name = "csopLabel"
        Me.csopLabel.Size = New System.Drawing.Size(0, 13)
        Me.csopLabel.TabIndex = 1
        '
        'kerdesLabel
        '
        Me.kerdesLabel.Location = New System.Drawing.Point(12, 242)
        Me.kerdesLabel.Name = "kerdesLabel"
        Me.kerdesLabel.Size = New System.Drawing.Size(410, 40)
        Me.kerdesLabel.TabIndex = 2
        '
        'valasz1Bn
        '
        Me.valasz1Bn.Location = New System.Drawing.Point(12, 290)
        Me.valasz1Bn.Name = "valasz1Bn"
        Me.valasz1Bn.Size = New System.Drawing.Size(200, 28)
        Me.valasz1Bn.TabIndex = 3
        Me.valasz1Bn.UseVisualStyleBackColor = True
        '
        'valasz2Bn
        '
        Me.valasz2Bn.Location = New System.Drawing.Point(222, 290)
        Me.valasz2Bn.Name = "valasz2Bn"
        Me.valasz2Bn.Size = New System.Drawing.Size(200, 28)
        Me.valasz2Bn.TabIndex = 4
        Me.valasz2Bn.UseVisualStyleBackColor = True
        '
        'valasz3Bn
        '
        Me.valasz3Bn.Location = New System.Drawing.Point(12, 326)
        Me.valasz3Bn.Name = "valasz3Bn"
        Me.valasz3Bn.Size = New System.Drawing.Size(200, 28)
        Me.valasz3Bn.TabIndex = 5
        Me.valasz3Bn.UseVisualStyleBackColor = True
        '
        'valasz4Bn
        '
        Me.valasz4Bn.Location = New System.Drawing.Point(222, 326)
        Me.valasz4Bn.Name = "valasz4Bn"
        Me.valasz4Bn.Size = New System.Drawing.Size(200, 28)
        Me.valasz4Bn.TabIndex = 6
        Me.valasz4Bn.UseVisualStyleBackColor = True
        '
        'Jatek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 366)
        Me.Controls.Add(Me.valasz4Bn)
        Me.Controls.Add(Me.valasz3Bn)
        Me.Controls.Add(Me.valasz2Bn)
        Me.Controls.Add(Me.valasz1Bn)
        Me.Controls.Add(Me.kerdesLabel)
        Me.Controls.Add(Me.csopLabel)
        Me.Controls.Add(Me.scorePanel)
        Me.MaximizeBox = False
        Me.Name = "Jatek"
        Me.Text = "Játék"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents scorePanel As System.Windows.Forms.Panel
    Friend WithEvents csopLabel As System.Windows.Forms.Label
    Friend WithEvents kerdesLabel As System.Windows.Forms.Label
    Friend WithEvents valasz1Bn As System.Windows.Forms.Button
    Friend WithEvents valasz2Bn As System.Windows.Forms.Button
    Friend WithEvents valasz3Bn As System.Windows.Forms.Button
    Friend WithEvents valasz4Bn As System.Windows.Forms.Button
End Class
