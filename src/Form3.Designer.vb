<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.components = New System.ComponentModel.Container()
        Me.FIR_registerDataSet = New Crime_File_System.FIR_registerDataSet()
        Me.FIR_tableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FIR_tableTableAdapter = New Crime_File_System.FIR_registerDataSetTableAdapters.FIR_tableTableAdapter()
        Me.FIR_tableDataGridView = New System.Windows.Forms.DataGridView()
        Me.FIRIDLabel = New System.Windows.Forms.Label()
        Me.FIRIDTextBox = New System.Windows.Forms.TextBox()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.ShowAllButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        CType(Me.FIR_registerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIR_tableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIR_tableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FIR_registerDataSet
        '
        Me.FIR_registerDataSet.DataSetName = "FIR_registerDataSet"
        Me.FIR_registerDataSet.EnforceConstraints = False
        Me.FIR_registerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FIR_tableBindingSource
        '
        Me.FIR_tableBindingSource.DataMember = "FIR_table"
        Me.FIR_tableBindingSource.DataSource = Me.FIR_registerDataSet
        '
        'FIR_tableTableAdapter
        '
        Me.FIR_tableTableAdapter.ClearBeforeFill = True
        '
        'FIR_tableDataGridView
        '
        Me.FIR_tableDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FIR_tableDataGridView.AllowUserToAddRows = False
        Me.FIR_tableDataGridView.DataSource = Me.FIR_tableBindingSource
        Me.FIR_tableDataGridView.Location = New System.Drawing.Point(12, 41)
        Me.FIR_tableDataGridView.Name = "FIR_tableDataGridView"
        Me.FIR_tableDataGridView.Size = New System.Drawing.Size(760, 408)
        Me.FIR_tableDataGridView.TabIndex = 6
        '
        'FIRIDLabel
        '
        Me.FIRIDLabel.AutoSize = True
        Me.FIRIDLabel.Location = New System.Drawing.Point(12, 15)
        Me.FIRIDLabel.Name = "FIRIDLabel"
        Me.FIRIDLabel.Size = New System.Drawing.Size(41, 13)
        Me.FIRIDLabel.TabIndex = 0
        Me.FIRIDLabel.Text = "FIR ID:"
        '
        'FIRIDTextBox
        '
        Me.FIRIDTextBox.Location = New System.Drawing.Point(59, 12)
        Me.FIRIDTextBox.Name = "FIRIDTextBox"
        Me.FIRIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FIRIDTextBox.TabIndex = 1
        '
        'SearchButton
        '
        Me.SearchButton.Location = New System.Drawing.Point(165, 10)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(75, 23)
        Me.SearchButton.TabIndex = 2
        Me.SearchButton.Text = "Search"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'ShowAllButton
        '
        Me.ShowAllButton.Location = New System.Drawing.Point(246, 10)
        Me.ShowAllButton.Name = "ShowAllButton"
        Me.ShowAllButton.Size = New System.Drawing.Size(75, 23)
        Me.ShowAllButton.TabIndex = 3
        Me.ShowAllButton.Text = "Show All"
        Me.ShowAllButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(327, 10)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(75, 23)
        Me.AddButton.TabIndex = 4
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(408, 10)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 5
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.ShowAllButton)
        Me.Controls.Add(Me.SearchButton)
        Me.Controls.Add(Me.FIRIDTextBox)
        Me.Controls.Add(Me.FIRIDLabel)
        Me.Controls.Add(Me.FIR_tableDataGridView)
        Me.Name = "Form3"
        Me.Text = "FIR Register"
        CType(Me.FIR_registerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIR_tableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIR_tableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FIR_registerDataSet As Crime_File_System.FIR_registerDataSet
    Friend WithEvents FIR_tableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FIR_tableTableAdapter As Crime_File_System.FIR_registerDataSetTableAdapters.FIR_tableTableAdapter
    Friend WithEvents FIR_tableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FIRIDLabel As System.Windows.Forms.Label
    Friend WithEvents FIRIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents ShowAllButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
End Class
