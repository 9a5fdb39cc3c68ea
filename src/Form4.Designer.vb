<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.Complain_recordDataSet = New Crime_File_System.Complain_recordDataSet()
        Me.complain_tableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.complain_tableTableAdapter = New Crime_File_System.Complain_recordDataSetTableAdapters.complain_tableTableAdapter()
        Me.complain_tableDataGridView = New System.Windows.Forms.DataGridView()
        Me.CaseIDLabel = New System.Windows.Forms.Label()
        Me.CaseIDTextBox = New System.Windows.Forms.TextBox()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.ShowAllButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        CType(Me.Complain_recordDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.complain_tableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.complain_tableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Complain_recordDataSet
        '
        Me.Complain_recordDataSet.DataSetName = "Complain_recordDataSet"
        Me.Complain_recordDataSet.EnforceConstraints = False
        Me.Complain_recordDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'complain_tableBindingSource
        '
        Me.complain_tableBindingSource.DataMember = "complain_table"
        Me.complain_tableBindingSource.DataSource = Me.Complain_recordDataSet
        '
        'complain_tableTableAdapter
        '
        Me.complain_tableTableAdapter.ClearBeforeFill = True
        '
        'complain_tableDataGridView
        '
        Me.complain_tableDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.complain_tableDataGridView.AllowUserToAddRows = False
        Me.complain_tableDataGridView.AllowUserToDeleteRows = False
        Me.complain_tableDataGridView.DataSource = Me.complain_tableBindingSource
        Me.complain_tableDataGridView.Location = New System.Drawing.Point(12, 41)
        Me.complain_tableDataGridView.Name = "complain_tableDataGridView"
        Me.complain_tableDataGridView.Size = New System.Drawing.Size(760, 408)
        Me.complain_tableDataGridView.TabIndex = 6
        '
        'CaseIDLabel
        '
        Me.CaseIDLabel.AutoSize = True
        Me.CaseIDLabel.Location = New System.Drawing.Point(12, 15)
        Me.CaseIDLabel.Name = "CaseIDLabel"
        Me.CaseIDLabel.Size = New System.Drawing.Size(48, 13)
        Me.CaseIDLabel.TabIndex = 0
        Me.CaseIDLabel.Text = "Case ID:"
        '
        'CaseIDTextBox
        '
        Me.CaseIDTextBox.Location = New System.Drawing.Point(66, 12)
        Me.CaseIDTextBox.Name = "CaseIDTextBox"
        Me.CaseIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CaseIDTextBox.TabIndex = 1
        '
        'SearchButton
        '
        Me.SearchButton.Location = New System.Drawing.Point(172, 10)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(75, 23)
        Me.SearchButton.TabIndex = 2
        Me.SearchButton.Text = "Search"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'ShowAllButton
        '
        Me.ShowAllButton.Location = New System.Drawing.Point(253, 10)
        Me.ShowAllButton.Name = "ShowAllButton"
        Me.ShowAllButton.Size = New System.Drawing.Size(75, 23)
        Me.ShowAllButton.TabIndex = 3
        Me.ShowAllButton.Text = "Show All"
        Me.ShowAllButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(334, 10)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(75, 23)
        Me.AddButton.TabIndex = 4
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(415, 10)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 5
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.ShowAllButton)
        Me.Controls.Add(Me.SearchButton)
        Me.Controls.Add(Me.CaseIDTextBox)
        Me.Controls.Add(Me.CaseIDLabel)
        Me.Controls.Add(Me.complain_tableDataGridView)
        Me.Name = "Form4"
        Me.Text = "Complaint Register"
        CType(Me.Complain_recordDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.complain_tableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.complain_tableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Complain_recordDataSet As Crime_File_System.Complain_recordDataSet
    Friend WithEvents complain_tableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents complain_tableTableAdapter As Crime_File_System.Complain_recordDataSetTableAdapters.complain_tableTableAdapter
    Friend WithEvents complain_tableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CaseIDLabel As System.Windows.Forms.Label
    Friend WithEvents CaseIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents ShowAllButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
End Class
