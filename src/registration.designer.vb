<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class registration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(registration))
        Me.newRecords = New System.Windows.Forms.Button()
        Me.updateBtn = New System.Windows.Forms.Button()
        Me.Economic_growthDataSet = New Economic.economic_growthDataSet()
        Me.getDetails = New System.Windows.Forms.Button()
        Me.deleteBtn = New System.Windows.Forms.Button()
        Me.saveBtn = New System.Windows.Forms.Button()
        Me.DepartmentTableAdapter = New Economic.economic_growthDataSetTableAdapters.departmentTableAdapter()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DepartmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New Economic.economic_growthDataSetTableAdapters.usersTableAdapter()
        Me.RegistrationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RegistrationTableAdapter = New Economic.economic_growthDataSetTableAdapters.registrationTableAdapter()
        Me.dateText = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.departmentTextField = New System.Windows.Forms.ComboBox()
        Me.DepartmentBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.roleTextField = New System.Windows.Forms.ComboBox()
        Me.UsersBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.passTextField = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.userTextField = New System.Windows.Forms.ComboBox()
        Me.userID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.Economic_growthDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegistrationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.UsersBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'newRecords
        '
        Me.newRecords.BackColor = System.Drawing.Color.Khaki
        Me.newRecords.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newRecords.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.newRecords.Location = New System.Drawing.Point(461, 57)
        Me.newRecords.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.newRecords.Name = "newRecords"
        Me.newRecords.Size = New System.Drawing.Size(117, 42)
        Me.newRecords.TabIndex = 30
        Me.newRecords.Text = "New"
        Me.newRecords.UseVisualStyleBackColor = False
        '
        'updateBtn
        '
        Me.updateBtn.BackColor = System.Drawing.Color.Khaki
        Me.updateBtn.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updateBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.updateBtn.Location = New System.Drawing.Point(461, 232)
        Me.updateBtn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.updateBtn.Name = "updateBtn"
        Me.updateBtn.Size = New System.Drawing.Size(117, 42)
        Me.updateBtn.TabIndex = 27
        Me.updateBtn.Text = "Update"
        Me.updateBtn.UseVisualStyleBackColor = False
        '
        'Economic_growthDataSet
        '
        Me.Economic_growthDataSet.DataSetName = "economic_growthDataSet"
        Me.Economic_growthDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'getDetails
        '
        Me.getDetails.BackColor = System.Drawing.Color.Khaki
        Me.getDetails.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getDetails.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.getDetails.Location = New System.Drawing.Point(461, 291)
        Me.getDetails.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.getDetails.Name = "getDetails"
        Me.getDetails.Size = New System.Drawing.Size(117, 44)
        Me.getDetails.TabIndex = 26
        Me.getDetails.Text = "Get Data"
        Me.getDetails.UseVisualStyleBackColor = False
        '
        'deleteBtn
        '
        Me.deleteBtn.BackColor = System.Drawing.Color.Khaki
        Me.deleteBtn.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deleteBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.deleteBtn.Location = New System.Drawing.Point(461, 164)
        Me.deleteBtn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deleteBtn.Name = "deleteBtn"
        Me.deleteBtn.Size = New System.Drawing.Size(117, 44)
        Me.deleteBtn.TabIndex = 23
        Me.deleteBtn.Text = "Delete"
        Me.deleteBtn.UseVisualStyleBackColor = False
        '
        'saveBtn
        '
        Me.saveBtn.BackColor = System.Drawing.Color.Khaki
        Me.saveBtn.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saveBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.saveBtn.Location = New System.Drawing.Point(461, 108)
        Me.saveBtn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(117, 42)
        Me.saveBtn.TabIndex = 24
        Me.saveBtn.Text = "Save"
        Me.saveBtn.UseVisualStyleBackColor = False
        '
        'DepartmentTableAdapter
        '
        Me.DepartmentTableAdapter.ClearBeforeFill = True
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "users"
        Me.UsersBindingSource.DataSource = Me.Economic_growthDataSet
        '
        'DepartmentBindingSource
        '
        Me.DepartmentBindingSource.DataMember = "department"
        Me.DepartmentBindingSource.DataSource = Me.Economic_growthDataSet
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'RegistrationBindingSource
        '
        Me.RegistrationBindingSource.DataMember = "registration"
        Me.RegistrationBindingSource.DataSource = Me.Economic_growthDataSet
        '
        'RegistrationTableAdapter
        '
        Me.RegistrationTableAdapter.ClearBeforeFill = True
        '
        'dateText
        '
        Me.dateText.AutoSize = True
        Me.dateText.Location = New System.Drawing.Point(400, 322)
        Me.dateText.Name = "dateText"
        Me.dateText.Size = New System.Drawing.Size(30, 13)
        Me.dateText.TabIndex = 200
        Me.dateText.Text = "Date"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Khaki
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(120, 289)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 18)
        Me.Label1.TabIndex = 199
        Me.Label1.Text = "Department"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Khaki
        Me.Label4.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(120, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 18)
        Me.Label4.TabIndex = 198
        Me.Label4.Text = "Role"
        '
        'departmentTextField
        '
        Me.departmentTextField.DataSource = Me.DepartmentBindingSource1
        Me.departmentTextField.DisplayMember = "department"
        Me.departmentTextField.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.departmentTextField.FormattingEnabled = True
        Me.departmentTextField.Location = New System.Drawing.Point(215, 286)
        Me.departmentTextField.Name = "departmentTextField"
        Me.departmentTextField.Size = New System.Drawing.Size(226, 24)
        Me.departmentTextField.TabIndex = 197
        Me.departmentTextField.ValueMember = "department"
        '
        'DepartmentBindingSource1
        '
        Me.DepartmentBindingSource1.DataMember = "department"
        Me.DepartmentBindingSource1.DataSource = Me.Economic_growthDataSet
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(590, 41)
        Me.Panel1.TabIndex = 195
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Palatino Linotype", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(67, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(162, 28)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Create Account"
        '
        'roleTextField
        '
        Me.roleTextField.DataSource = Me.UsersBindingSource1
        Me.roleTextField.DisplayMember = "role"
        Me.roleTextField.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.roleTextField.FormattingEnabled = True
        Me.roleTextField.Location = New System.Drawing.Point(215, 232)
        Me.roleTextField.Name = "roleTextField"
        Me.roleTextField.Size = New System.Drawing.Size(226, 24)
        Me.roleTextField.TabIndex = 196
        Me.roleTextField.ValueMember = "role"
        '
        'UsersBindingSource1
        '
        Me.UsersBindingSource1.DataMember = "users"
        Me.UsersBindingSource1.DataSource = Me.Economic_growthDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Khaki
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(120, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 18)
        Me.Label5.TabIndex = 194
        Me.Label5.Text = "Username"
        '
        'passTextField
        '
        Me.passTextField.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.passTextField.Location = New System.Drawing.Point(215, 176)
        Me.passTextField.Name = "passTextField"
        Me.passTextField.Size = New System.Drawing.Size(226, 22)
        Me.passTextField.TabIndex = 190
        Me.passTextField.UseSystemPasswordChar = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Khaki
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(120, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 18)
        Me.Label2.TabIndex = 193
        Me.Label2.Text = "Password"
        '
        'userTextField
        '
        Me.userTextField.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userTextField.FormattingEnabled = True
        Me.userTextField.Location = New System.Drawing.Point(215, 117)
        Me.userTextField.Name = "userTextField"
        Me.userTextField.Size = New System.Drawing.Size(226, 24)
        Me.userTextField.TabIndex = 201
        '
        'userID
        '
        Me.userID.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userID.Location = New System.Drawing.Point(215, 69)
        Me.userID.Name = "userID"
        Me.userID.Size = New System.Drawing.Size(226, 22)
        Me.userID.TabIndex = 202
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Khaki
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(120, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 18)
        Me.Label3.TabIndex = 203
        Me.Label3.Text = "User ID"
        '
        'registration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(590, 425)
        Me.Controls.Add(Me.userID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.userTextField)
        Me.Controls.Add(Me.dateText)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.departmentTextField)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.roleTextField)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.passTextField)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.newRecords)
        Me.Controls.Add(Me.updateBtn)
        Me.Controls.Add(Me.getDetails)
        Me.Controls.Add(Me.deleteBtn)
        Me.Controls.Add(Me.saveBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "registration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New User"
        CType(Me.Economic_growthDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegistrationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.UsersBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents newRecords As System.Windows.Forms.Button
    Friend WithEvents updateBtn As System.Windows.Forms.Button
    Friend WithEvents getDetails As System.Windows.Forms.Button
    Friend WithEvents deleteBtn As System.Windows.Forms.Button
    Friend WithEvents saveBtn As System.Windows.Forms.Button
    Friend WithEvents Economic_growthDataSet As Economic.economic_growthDataSet
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As Economic.economic_growthDataSetTableAdapters.usersTableAdapter
    Friend WithEvents DepartmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DepartmentTableAdapter As Economic.economic_growthDataSetTableAdapters.departmentTableAdapter
    Friend WithEvents RegistrationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RegistrationTableAdapter As Economic.economic_growthDataSetTableAdapters.registrationTableAdapter
    Friend WithEvents dateText As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents departmentTextField As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents roleTextField As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents passTextField As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents userTextField As System.Windows.Forms.ComboBox
    Friend WithEvents DepartmentBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents UsersBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents userID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
