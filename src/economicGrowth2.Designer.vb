<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class economicGrowth2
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
        Me.dateTxt = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dpTxt = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.titleTxt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cancelbtn = New System.Windows.Forms.Button()
        Me.savebtn = New System.Windows.Forms.Button()
        Me.dTxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Economic_growthDataSet = New Economic.economic_growthDataSet()
        Me.DepartmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DepartmentTableAdapter = New Economic.economic_growthDataSetTableAdapters.departmentTableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.Economic_growthDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dateTxt
        '
        Me.dateTxt.AutoSize = True
        Me.dateTxt.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTxt.Location = New System.Drawing.Point(186, 305)
        Me.dateTxt.Name = "dateTxt"
        Me.dateTxt.Size = New System.Drawing.Size(33, 16)
        Me.dateTxt.TabIndex = 202
        Me.dateTxt.Text = "Date"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Khaki
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(69, 266)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 18)
        Me.Label1.TabIndex = 201
        Me.Label1.Text = "Department"
        '
        'dpTxt
        '
        Me.dpTxt.DataSource = Me.DepartmentBindingSource
        Me.dpTxt.DisplayMember = "department"
        Me.dpTxt.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpTxt.FormattingEnabled = True
        Me.dpTxt.Location = New System.Drawing.Point(188, 263)
        Me.dpTxt.Name = "dpTxt"
        Me.dpTxt.Size = New System.Drawing.Size(195, 24)
        Me.dpTxt.TabIndex = 199
        Me.dpTxt.ValueMember = "department"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(584, 41)
        Me.Panel1.TabIndex = 197
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Palatino Linotype", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(430, 13)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(142, 28)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Input Details"
        '
        'titleTxt
        '
        Me.titleTxt.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titleTxt.Location = New System.Drawing.Point(189, 69)
        Me.titleTxt.Name = "titleTxt"
        Me.titleTxt.Size = New System.Drawing.Size(194, 24)
        Me.titleTxt.TabIndex = 189
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Khaki
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(89, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 18)
        Me.Label5.TabIndex = 196
        Me.Label5.Text = "Title"
        '
        'cancelbtn
        '
        Me.cancelbtn.BackColor = System.Drawing.Color.Khaki
        Me.cancelbtn.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancelbtn.ForeColor = System.Drawing.Color.Black
        Me.cancelbtn.Location = New System.Drawing.Point(199, 324)
        Me.cancelbtn.Name = "cancelbtn"
        Me.cancelbtn.Size = New System.Drawing.Size(85, 38)
        Me.cancelbtn.TabIndex = 193
        Me.cancelbtn.Text = "Cancel"
        Me.cancelbtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cancelbtn.UseVisualStyleBackColor = False
        '
        'savebtn
        '
        Me.savebtn.BackColor = System.Drawing.Color.Khaki
        Me.savebtn.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savebtn.ForeColor = System.Drawing.Color.Black
        Me.savebtn.Location = New System.Drawing.Point(92, 324)
        Me.savebtn.Name = "savebtn"
        Me.savebtn.Size = New System.Drawing.Size(85, 38)
        Me.savebtn.TabIndex = 192
        Me.savebtn.Text = "Save"
        Me.savebtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.savebtn.UseVisualStyleBackColor = False
        '
        'dTxt
        '
        Me.dTxt.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dTxt.Location = New System.Drawing.Point(186, 112)
        Me.dTxt.Multiline = True
        Me.dTxt.Name = "dTxt"
        Me.dTxt.Size = New System.Drawing.Size(346, 116)
        Me.dTxt.TabIndex = 190
        Me.dTxt.UseSystemPasswordChar = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Khaki
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(69, 177)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 18)
        Me.Label2.TabIndex = 194
        Me.Label2.Text = "Description"
        '
        'Economic_growthDataSet
        '
        Me.Economic_growthDataSet.DataSetName = "economic_growthDataSet"
        Me.Economic_growthDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DepartmentBindingSource
        '
        Me.DepartmentBindingSource.DataMember = "department"
        Me.DepartmentBindingSource.DataSource = Me.Economic_growthDataSet
        '
        'DepartmentTableAdapter
        '
        Me.DepartmentTableAdapter.ClearBeforeFill = True
        '
        'economicGrowth
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 379)
        Me.Controls.Add(Me.dateTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dpTxt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.titleTxt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cancelbtn)
        Me.Controls.Add(Me.savebtn)
        Me.Controls.Add(Me.dTxt)
        Me.Controls.Add(Me.Label2)
        Me.Name = "economicGrowth"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "economicGrowth"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Economic_growthDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dateTxt As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dpTxt As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents titleTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cancelbtn As System.Windows.Forms.Button
    Friend WithEvents savebtn As System.Windows.Forms.Button
    Friend WithEvents dTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Economic_growthDataSet As Economic.economic_growthDataSet
    Friend WithEvents DepartmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DepartmentTableAdapter As Economic.economic_growthDataSetTableAdapters.departmentTableAdapter
End Class
