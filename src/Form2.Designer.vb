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
        Me.ComplaintRegisterButton = New System.Windows.Forms.Button()
        Me.CriminalRecordButton = New System.Windows.Forms.Button()
        Me.PostMortemButton = New System.Windows.Forms.Button()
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
        'ComplaintRegisterButton
        '
        Me.ComplaintRegisterButton.Location = New System.Drawing.Point(67, 70)
        Me.ComplaintRegisterButton.Name = "ComplaintRegisterButton"
        Me.ComplaintRegisterButton.Size = New System.Drawing.Size(150, 30)
        Me.ComplaintRegisterButton.TabIndex = 1
        Me.ComplaintRegisterButton.Text = "Complaint Register"
        Me.ComplaintRegisterButton.UseVisualStyleBackColor = True
        '
        'CriminalRecordButton
        '
        Me.CriminalRecordButton.Location = New System.Drawing.Point(67, 110)
        Me.CriminalRecordButton.Name = "CriminalRecordButton"
        Me.CriminalRecordButton.Size = New System.Drawing.Size(150, 30)
        Me.CriminalRecordButton.TabIndex = 2
        Me.CriminalRecordButton.Text = "Criminal Record"
        Me.CriminalRecordButton.UseVisualStyleBackColor = True
        '
        'PostMortemButton
        '
        Me.PostMortemButton.Location = New System.Drawing.Point(67, 150)
        Me.PostMortemButton.Name = "PostMortemButton"
        Me.PostMortemButton.Size = New System.Drawing.Size(150, 30)
        Me.PostMortemButton.TabIndex = 3
        Me.PostMortemButton.Text = "Post Mortem"
        Me.PostMortemButton.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.ComplaintRegisterButton)
        Me.Controls.Add(Me.CriminalRecordButton)
        Me.Controls.Add(Me.PostMortemButton)
        Me.Controls.Add(Me.FIRRegisterButton)
        Me.Name = "Form2"
        Me.Text = "Crime File System"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FIRRegisterButton As System.Windows.Forms.Button
    Friend WithEvents ComplaintRegisterButton As System.Windows.Forms.Button
    Friend WithEvents CriminalRecordButton As System.Windows.Forms.Button
    Friend WithEvents PostMortemButton As System.Windows.Forms.Button
End Class
