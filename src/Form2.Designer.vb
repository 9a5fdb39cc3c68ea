<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.FIRRegisterButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'FIRRegisterButton
        '
        Me.FIRRegisterButton.Location = New System.Drawing.Point(67, 30)
        Me.FIRRegisterButton.Name = "FIRRegisterButton"
        Me.FIRRegisterButton.Size = New System.Drawing.Size(150, 30)
        Me.FIRRegisterButton.TabIndex = 0
        Me.FIRRegisterButton.Text = "FIR Register"
        Me.FIRRegisterButton.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.FIRRegisterButton)
        Me.Name = "Form2"
        Me.Text = "Crime File System"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FIRRegisterButton As System.Windows.Forms.Button
End Class
