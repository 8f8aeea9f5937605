<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Felvitel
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
        Me.tabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.csopText = New System.Windows.Forms.TextBox()
        Me.felvitelUjCsopBn = New System.Windows.Forms.Button()
        Me.csopNevLabel = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.kerdesText = New System.Windows.Forms.TextBox()
        Me.hibas3Text = New System.Windows.Forms.TextBox()
        Me.hibas2Text = New System.Windows.Forms.TextBox()
        Me.hibas1Text = New System.Windows.Forms.TextBox()
        Me.helyesText = New System.Windows.Forms.TextBox()
        Me.pontszamCombo = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.felvitelUjKerdesBn = New System.Windows.Forms.Button()
        Me.kerdeskorCombo = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabControl
        '
        Me.tabControl.Controls.Add(Me.TabPage1)
        Me.tabControl.Controls.Add(Me.TabPage2)
        Me.tabControl.Location = New System.Drawing.Point(1, 2)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(292, 276)
        Me.tabControl.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.csopText)
        Me.TabPage1.Controls.Add(Me.felvitelUjCsopBn)
        Me.TabPage1.Controls.Add(Me.csopNevLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(284, 250)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Új csoport"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'csopText
        '
        Me.csopText.Location = New System.Drawing.Point(152, 48)
        Me.csopText.Name = "csopText"
        Me.csopText.Size = New System.Drawing.Size(111, 20)
        Me.csopText.TabIndex = 2
        '
        'felvitelUjCsopBn
        '
        Me.felvitelUjCsopBn.Location = New System.Drawing.Point(96, 136)
        Me.felvitelUjCsopBn.Name = "felvitelUjCsopBn"
        Me.felvitelUjCsopBn.Size = New System.Drawing.Size(75, 23)
        Me.felvitelUjCsopBn.TabIndex = 1
        Me.felvitelUjCsopBn.Text = "Létrehoz"
        Me.felvitelUjCsopBn.UseVisualStyleBackColor = True
        '
        'csopNevLabel
        '
        Me.csopNevLabel.AutoSize = True
        Me.csopNevLabel.Location = New System.Drawing.Point(20, 51)
        Me.csopNevLabel.Name = "csopNevLabel"
        Me.csopNevLabel.Size = New System.Drawing.Size(75, 13)
        Me.csopNevLabel.TabIndex = 0
        Me.csopNevLabel.Text = "Csoport Neve:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.kerdesText)
        Me.TabPage2.Controls.Add(Me.hibas3Text)
        Me.TabPage2.Controls.Add(Me.hibas2Text)
        Me.TabPage2.Controls.Add(Me.hibas1Text)
        Me.TabPage2.Controls.Add(Me.helyesText)
        Me.TabPage2.Controls.Add(Me.pontszamCombo)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.felvitelUjKerdesBn)
        Me.TabPage2.Controls.Add(Me.kerdeskorCombo)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(284, 250)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Új kérdés"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'kerdesText
        '
        Me.kerdesText.Location = New System.Drawing.Point(132, 61)
        Me.kerdesText.Multiline = True
        Me.kerdesText.Name = "kerdesText"
        Me.kerdesText.Size = New System.Drawing.Size(121, 43)
        Me.kerdesText.TabIndex = 3
        '
        'hibas3Text
        '
        Me.hibas3Text.Location = New System.Drawing.Point(132, 188)
        Me.hibas3Text.Name = "hibas3Text"
        Me.hibas3Text.Size = New System.Drawing.Size(120, 20)
        Me.hibas3Text.TabIndex = 7
        '
        'hibas2Text
        '
        Me.hibas2Text.Location = New System.Drawing.Point(132, 162)
        Me.hibas2Text.Name = "hibas2Text"
        Me.hibas2Text.Size = New System.Drawing.Size(120, 20)
        Me.hibas2Text.TabIndex = 6
        '
        'hibas1Text
        '
        Me.hibas1Text.Location = New System.Drawing.Point(132, 136)
        Me.hibas1Text.Name = "hibas1Text"
        Me.hibas1Text.Size = New System.Drawing.Size(120, 20)
        Me.hibas1Text.TabIndex = 5
        '
        'helyesText
        '
        Me.helyesText.Location = New System.Drawing.Point(132, 110)
        Me.helyesText.Name = "helyesText"
        Me.helyesText.Size = New System.Drawing.Size(120, 20)
        Me.helyesText.TabIndex = 4
        '
        'pontszamCombo
        '
        Me.pontszamCombo.DisplayMember = "100"
        Me.pontszamCombo.FormattingEnabled = True
        Me.pontszamCombo.Items.AddRange(New Object() {"100"})
        Me.pontszamCombo.Location = New System.Drawing.Point(132, 34)
        Me.pontszamCombo.Name = "pontszamCombo"
        Me.pontszamCombo.Size = New System.Drawing.Size(121, 21)
        Me.pontszamCombo.TabIndex = 2
        Me.pontszamCombo.Text = "100"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Kérdés:"
        '
        'felvitelUjKerdesBn
        '
        Me.felvitelUjKerdesBn.Location = New System.Drawing.Point(103, 221)
        Me.felvitelUjKerdesBn.Name = "felvitelUjKerdesBn"
        Me.felvitelUjKerdesBn.Size = New System.Drawing.Size(75, 23)
        Me.felvitelUjKerdesBn.TabIndex = 8
        Me.felvitelUjKerdesBn.Text = "Felvitel"
        Me.felvitelUjKerdesBn.UseVisualStyleBackColor = True
        '
        'kerdeskorCombo
        '
        Me.kerdeskorCombo.FormattingEnabled = True
        Me.kerdeskorCombo.Location = New System.Drawing.Point(132, 9)
        Me.kerdeskorCombo.Name = "kerdeskorCombo"
        Me.kerdeskorCombo.Size = New System.Drawing.Size(121, 21)
        Me.kerdeskorCombo.TabIndex = 1
        Me.kerdeskorCombo.Text = "Válassz!"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 191)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Hibás válasz 3:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Hibás válasz 2:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Hibás válasz 1:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Helyes válasz:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Pontszám:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kérdéskör:"
        '
        'Felvitel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 276)
        Me.Controls.Add(Me.tabControl)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 310)
        Me.MinimumSize = New System.Drawing.Size(300, 310)
        Me.Name = "Felvitel"
        Me.Text = "Kérdések felvitele"
        Me.tabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents csopText As System.Windows.Forms.TextBox
    Friend WithEvents felvitelUjCsopBn As System.Windows.Forms.Button
    Friend WithEvents csopNevLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents kerdeskorCombo As System.Windows.Forms.ComboBox
    Friend WithEvents felvitelUjKerdesBn As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pontszamCombo As System.Windows.Forms.ComboBox
    Friend WithEvents hibas3Text As System.Windows.Forms.TextBox
    Friend WithEvents hibas2Text As System.Windows.Forms.TextBox
    Friend WithEvents hibas1Text As System.Windows.Forms.TextBox
    Friend WithEvents helyesText As System.Windows.Forms.TextBox
    Friend WithEvents kerdesText As System.Windows.Forms.TextBox
End Class
