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

    Private mainMenu1 As System.Windows.Forms.MainMenu

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.NorthwindDataSet = New mobileNet1.NorthwindDataSet()
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoriesTableAdapter = New mobileNet1.NorthwindDataSetTableAdapters.CategoriesTableAdapter()
        Me.Category_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Category_NameTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Dim Category_IDLabel As System.Windows.Forms.Label
        Dim Category_NameLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Category_IDLabel = New System.Windows.Forms.Label()
        Category_NameLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.Prefix = ""
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.NorthwindDataSet
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'Category_IDLabel
        '
        Category_IDLabel.Font = New System.Drawing.Font("Nina", 9.0!, System.Drawing.FontStyle.Regular)
        Category_IDLabel.Location = New System.Drawing.Point(21, 16)
        Category_IDLabel.Name = "Category_IDLabel"
        Category_IDLabel.Size = New System.Drawing.Size(98, 22)
        Category_IDLabel.Text = "Category ID:"
        '
        'Category_IDTextBox
        '
        Me.Category_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoriesBindingSource, "Category ID", True))
        Me.Category_IDTextBox.Font = New System.Drawing.Font("Nina", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Category_IDTextBox.Location = New System.Drawing.Point(21, 38)
        Me.Category_IDTextBox.Name = "Category_IDTextBox"
        Me.Category_IDTextBox.Size = New System.Drawing.Size(152, 28)
        Me.Category_IDTextBox.TabIndex = 1
        '
        'Category_NameLabel
        '
        Category_NameLabel.Font = New System.Drawing.Font("Nina", 9.0!, System.Drawing.FontStyle.Regular)
        Category_NameLabel.Location = New System.Drawing.Point(21, 79)
        Category_NameLabel.Name = "Category_NameLabel"
        Category_NameLabel.Size = New System.Drawing.Size(123, 22)
        Category_NameLabel.Text = "Category Name:"
        '
        'Category_NameTextBox
        '
        Me.Category_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoriesBindingSource, "Category Name", True))
        Me.Category_NameTextBox.Font = New System.Drawing.Font("Nina", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Category_NameTextBox.Location = New System.Drawing.Point(21, 101)
        Me.Category_NameTextBox.Name = "Category_NameTextBox"
        Me.Category_NameTextBox.Size = New System.Drawing.Size(152, 28)
        Me.Category_NameTextBox.TabIndex = 3
        '
        'DescriptionLabel
        '
        DescriptionLabel.Font = New System.Drawing.Font("Nina", 9.0!, System.Drawing.FontStyle.Regular)
        DescriptionLabel.Location = New System.Drawing.Point(21, 142)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(95, 22)
        DescriptionLabel.Text = "Description:"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoriesBindingSource, "Description", True))
        Me.DescriptionTextBox.Font = New System.Drawing.Font("Nina", 9.0!, System.Drawing.FontStyle.Regular)
        Me.DescriptionTextBox.Location = New System.Drawing.Point(21, 164)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(152, 66)
        Me.DescriptionTextBox.TabIndex = 5
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(131.0!, 131.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 266)
        Me.Controls.Add(Category_IDLabel)
        Me.Controls.Add(Me.Category_IDTextBox)
        Me.Controls.Add(Category_NameLabel)
        Me.Controls.Add(Me.Category_NameTextBox)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form1"
        Me.Text = "Categories"
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NorthwindDataSet As mobileNet1.NorthwindDataSet
    Friend WithEvents CategoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoriesTableAdapter As mobileNet1.NorthwindDataSetTableAdapters.CategoriesTableAdapter
    Friend WithEvents Category_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Category_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox

End Class
