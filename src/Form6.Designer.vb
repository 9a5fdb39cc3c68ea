<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Me.Post_mortemDataSet = New Crime_File_System.Post_mortemDataSet()
        Me.Postmortem_tableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Postmortem_tableTableAdapter = New Crime_File_System.Post_mortemDataSetTableAdapters.Postmortem_tableTableAdapter()
        Me.Postmortem_tableDataGridView = New System.Windows.Forms.DataGridView()
        Me.Post_imageDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PostmortemIDLabel = New System.Windows.Forms.Label()
        Me.PostmortemIDTextBox = New System.Windows.Forms.TextBox()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.ShowAllButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.ImageButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.Post_mortemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Postmortem_tableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Postmortem_tableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Post_mortemDataSet
        '
        Me.Post_mortemDataSet.DataSetName = "Post_mortemDataSet"
        Me.Post_mortemDataSet.EnforceConstraints = False
        Me.Post_mortemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Postmortem_tableBindingSource
        '
        Me.Postmortem_tableBindingSource.DataMember = "Postmortem_table"
        Me.Postmortem_tableBindingSource.DataSource = Me.Post_mortemDataSet
        '
        'Postmortem_tableTableAdapter
        '
        Me.Postmortem_tableTableAdapter.ClearBeforeFill = True
        '
        'Postmortem_tableDataGridView
        '
        Me.Postmortem_tableDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Postmortem_tableDataGridView.AllowUserToAddRows = False
        Me.Postmortem_tableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Post_imageDataGridViewImageColumn})
        Me.Postmortem_tableDataGridView.DataSource = Me.Postmortem_tableBindingSource
        Me.Postmortem_tableDataGridView.Location = New System.Drawing.Point(12, 41)
        Me.Postmortem_tableDataGridView.Name = "Postmortem_tableDataGridView"
        Me.Postmortem_tableDataGridView.RowTemplate.Height = 60
        Me.Postmortem_tableDataGridView.Size = New System.Drawing.Size(760, 408)
        Me.Postmortem_tableDataGridView.TabIndex = 7
        '
        'Post_imageDataGridViewImageColumn
        '
        Me.Post_imageDataGridViewImageColumn.DataPropertyName = "Post_image"
        Me.Post_imageDataGridViewImageColumn.HeaderText = "Post_image"
        Me.Post_imageDataGridViewImageColumn.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Post_imageDataGridViewImageColumn.Name = "Post_image"
        '
        'PostmortemIDLabel
        '
        Me.PostmortemIDLabel.AutoSize = True
        Me.PostmortemIDLabel.Location = New System.Drawing.Point(12, 15)
        Me.PostmortemIDLabel.Name = "PostmortemIDLabel"
        Me.PostmortemIDLabel.Size = New System.Drawing.Size(84, 13)
        Me.PostmortemIDLabel.TabIndex = 0
        Me.PostmortemIDLabel.Text = "Post-mortem ID:"
        '
        'PostmortemIDTextBox
        '
        Me.PostmortemIDTextBox.Location = New System.Drawing.Point(102, 12)
        Me.PostmortemIDTextBox.Name = "PostmortemIDTextBox"
        Me.PostmortemIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PostmortemIDTextBox.TabIndex = 1
        '
        'SearchButton
        '
        Me.SearchButton.Location = New System.Drawing.Point(208, 10)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(75, 23)
        Me.SearchButton.TabIndex = 2
        Me.SearchButton.Text = "Search"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'ShowAllButton
        '
        Me.ShowAllButton.Location = New System.Drawing.Point(289, 10)
        Me.ShowAllButton.Name = "ShowAllButton"
        Me.ShowAllButton.Size = New System.Drawing.Size(75, 23)
        Me.ShowAllButton.TabIndex = 3
        Me.ShowAllButton.Text = "Show All"
        Me.ShowAllButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(370, 10)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(75, 23)
        Me.AddButton.TabIndex = 4
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(451, 10)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 5
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'ImageButton
        '
        Me.ImageButton.Location = New System.Drawing.Point(532, 10)
        Me.ImageButton.Name = "ImageButton"
        Me.ImageButton.Size = New System.Drawing.Size(75, 23)
        Me.ImageButton.TabIndex = 6
        Me.ImageButton.Text = "Image"
        Me.ImageButton.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All files|*.*"
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.ImageButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.ShowAllButton)
        Me.Controls.Add(Me.SearchButton)
        Me.Controls.Add(Me.PostmortemIDTextBox)
        Me.Controls.Add(Me.PostmortemIDLabel)
        Me.Controls.Add(Me.Postmortem_tableDataGridView)
        Me.Name = "Form6"
        Me.Text = "Post Mortem"
        CType(Me.Post_mortemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Postmortem_tableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Postmortem_tableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Post_mortemDataSet As Crime_File_System.Post_mortemDataSet
    Friend WithEvents Post_imageDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Postmortem_tableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Postmortem_tableTableAdapter As Crime_File_System.Post_mortemDataSetTableAdapters.Postmortem_tableTableAdapter
    Friend WithEvents Postmortem_tableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PostmortemIDLabel As System.Windows.Forms.Label
    Friend WithEvents PostmortemIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents ShowAllButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ImageButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
