<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.TestPerfButton = New System.Windows.Forms.Button
        Me.OutputTextBox = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TestPerfButton
        '
        Me.TestPerfButton.AutoSize = True
        Me.TestPerfButton.Location = New System.Drawing.Point(13, 13)
        Me.TestPerfButton.Name = "TestPerfButton"
        Me.TestPerfButton.Size = New System.Drawing.Size(110, 23)
        Me.TestPerfButton.TabIndex = 0
        Me.TestPerfButton.Text = "Test Performance"
        Me.TestPerfButton.UseVisualStyleBackColor = True
        '
        'OutputTextBox
        '
        Me.OutputTextBox.Location = New System.Drawing.Point(12, 42)
        Me.OutputTextBox.Multiline = True
        Me.OutputTextBox.Name = "OutputTextBox"
        Me.OutputTextBox.Size = New System.Drawing.Size(268, 212)
        Me.OutputTextBox.TabIndex = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.OutputTextBox)
        Me.Controls.Add(Me.TestPerfButton)
        Me.Name = "Form1"
        Me.Text = "Generics Performance"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TestPerfButton As System.Windows.Forms.Button
    Friend WithEvents OutputTextBox As System.Windows.Forms.TextBox

End Class
