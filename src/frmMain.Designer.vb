<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.timeText = New System.Windows.Forms.Label()
        Me.dateText = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.EnterReportPerSectorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EconomicReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OilSectorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgricultureReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransportReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportAndImportReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewAgricultureReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewPetroleumReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewTourismReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewTransportReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewExportAndImportReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewUserReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepartmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewDepartmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddDepartmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(36, 48)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(897, 487)
        Me.Panel1.TabIndex = 0
        '
        'timeText
        '
        Me.timeText.AutoSize = True
        Me.timeText.Location = New System.Drawing.Point(701, 543)
        Me.timeText.Name = "timeText"
        Me.timeText.Size = New System.Drawing.Size(40, 18)
        Me.timeText.TabIndex = 1
        Me.timeText.Text = "Time"
        '
        'dateText
        '
        Me.dateText.AutoSize = True
        Me.dateText.Location = New System.Drawing.Point(628, 539)
        Me.dateText.Name = "dateText"
        Me.dateText.Size = New System.Drawing.Size(37, 18)
        Me.dateText.TabIndex = 0
        Me.dateText.Text = "Date"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Swis721 BlkCn BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnterReportPerSectorToolStripMenuItem, Me.PrintReportsToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ManageUsersToolStripMenuItem, Me.DepartmentToolStripMenuItem, Me.LogoutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 29)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'EnterReportPerSectorToolStripMenuItem
        '
        Me.EnterReportPerSectorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EconomicReportToolStripMenuItem, Me.OilSectorToolStripMenuItem, Me.AgricultureReportToolStripMenuItem, Me.TransportReportToolStripMenuItem, Me.ExportAndImportReportToolStripMenuItem})
        Me.EnterReportPerSectorToolStripMenuItem.Image = My.Resources.Resources.INVENTORY
        Me.EnterReportPerSectorToolStripMenuItem.Name = "EnterReportPerSectorToolStripMenuItem"
        Me.EnterReportPerSectorToolStripMenuItem.Size = New System.Drawing.Size(88, 23)
        Me.EnterReportPerSectorToolStripMenuItem.Text = "Reports"
        '
        'EconomicReportToolStripMenuItem
        '
        Me.EconomicReportToolStripMenuItem.Name = "EconomicReportToolStripMenuItem"
        Me.EconomicReportToolStripMenuItem.Size = New System.Drawing.Size(273, 24)
        Me.EconomicReportToolStripMenuItem.Text = "Add Petroleum Report"
        '
        'OilSectorToolStripMenuItem
        '
        Me.OilSectorToolStripMenuItem.Name = "OilSectorToolStripMenuItem"
        Me.OilSectorToolStripMenuItem.Size = New System.Drawing.Size(273, 24)
        Me.OilSectorToolStripMenuItem.Text = "Add Tourism Report"
        '
        'AgricultureReportToolStripMenuItem
        '
        Me.AgricultureReportToolStripMenuItem.Name = "AgricultureReportToolStripMenuItem"
        Me.AgricultureReportToolStripMenuItem.Size = New System.Drawing.Size(273, 24)
        Me.AgricultureReportToolStripMenuItem.Text = "Add Agriculture Report"
        '
        'TransportReportToolStripMenuItem
        '
        Me.TransportReportToolStripMenuItem.Name = "TransportReportToolStripMenuItem"
        Me.TransportReportToolStripMenuItem.Size = New System.Drawing.Size(273, 24)
        Me.TransportReportToolStripMenuItem.Text = "Add Transport Report"
        '
        'ExportAndImportReportToolStripMenuItem
        '
        Me.ExportAndImportReportToolStripMenuItem.Name = "ExportAndImportReportToolStripMenuItem"
        Me.ExportAndImportReportToolStripMenuItem.Size = New System.Drawing.Size(273, 24)
        Me.ExportAndImportReportToolStripMenuItem.Text = "Add Export and Import Report"
        '
        'PrintReportsToolStripMenuItem
        '
        Me.PrintReportsToolStripMenuItem.AutoToolTip = True
        Me.PrintReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewAgricultureReportsToolStripMenuItem, Me.ViewPetroleumReportsToolStripMenuItem, Me.ViewTourismReportToolStripMenuItem, Me.ViewTransportReportToolStripMenuItem, Me.ViewExportAndImportReportsToolStripMenuItem, Me.ViewUserReportToolStripMenuItem})
        Me.PrintReportsToolStripMenuItem.Image = My.Resources.Resources.CCRQInvoice
        Me.PrintReportsToolStripMenuItem.Name = "PrintReportsToolStripMenuItem"
        Me.PrintReportsToolStripMenuItem.Size = New System.Drawing.Size(124, 23)
        Me.PrintReportsToolStripMenuItem.Text = "View Reports"
        '
        'ViewAgricultureReportsToolStripMenuItem
        '
        Me.ViewAgricultureReportsToolStripMenuItem.Name = "ViewAgricultureReportsToolStripMenuItem"
        Me.ViewAgricultureReportsToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.ViewAgricultureReportsToolStripMenuItem.Text = "View Agriculture Reports"
        '
        'ViewPetroleumReportsToolStripMenuItem
        '
        Me.ViewPetroleumReportsToolStripMenuItem.Name = "ViewPetroleumReportsToolStripMenuItem"
        Me.ViewPetroleumReportsToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.ViewPetroleumReportsToolStripMenuItem.Text = "View Petroleum Reports"
        '
        'ViewTourismReportToolStripMenuItem
        '
        Me.ViewTourismReportToolStripMenuItem.Name = "ViewTourismReportToolStripMenuItem"
        Me.ViewTourismReportToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.ViewTourismReportToolStripMenuItem.Text = "View Tourism Reports"
        '
        'ViewTransportReportToolStripMenuItem
        '
        Me.ViewTransportReportToolStripMenuItem.Name = "ViewTransportReportToolStripMenuItem"
        Me.ViewTransportReportToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.ViewTransportReportToolStripMenuItem.Text = "View Transport Reports"
        '
        'ViewExportAndImportReportsToolStripMenuItem
        '
        Me.ViewExportAndImportReportsToolStripMenuItem.Name = "ViewExportAndImportReportsToolStripMenuItem"
        Me.ViewExportAndImportReportsToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.ViewExportAndImportReportsToolStripMenuItem.Text = "View Export and Import Reports"
        '
        'ViewUserReportToolStripMenuItem
        '
        Me.ViewUserReportToolStripMenuItem.Name = "ViewUserReportToolStripMenuItem"
        Me.ViewUserReportToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.ViewUserReportToolStripMenuItem.Text = "View User Report"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.system_information_icon
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(75, 23)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ManageUsersToolStripMenuItem
        '
        Me.ManageUsersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewUsersToolStripMenuItem, Me.AddUsersToolStripMenuItem})
        Me.ManageUsersToolStripMenuItem.Name = "ManageUsersToolStripMenuItem"
        Me.ManageUsersToolStripMenuItem.Size = New System.Drawing.Size(63, 23)
        Me.ManageUsersToolStripMenuItem.Text = " Users"
        '
        'ViewUsersToolStripMenuItem
        '
        Me.ViewUsersToolStripMenuItem.Name = "ViewUsersToolStripMenuItem"
        Me.ViewUsersToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.ViewUsersToolStripMenuItem.Text = "View Users"
        '
        'AddUsersToolStripMenuItem
        '
        Me.AddUsersToolStripMenuItem.Name = "AddUsersToolStripMenuItem"
        Me.AddUsersToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.AddUsersToolStripMenuItem.Text = "Add Users"
        '
        'DepartmentToolStripMenuItem
        '
        Me.DepartmentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewDepartmentsToolStripMenuItem, Me.AddDepartmentToolStripMenuItem})
        Me.DepartmentToolStripMenuItem.Name = "DepartmentToolStripMenuItem"
        Me.DepartmentToolStripMenuItem.Size = New System.Drawing.Size(98, 23)
        Me.DepartmentToolStripMenuItem.Text = "Department"
        '
        'ViewDepartmentsToolStripMenuItem
        '
        Me.ViewDepartmentsToolStripMenuItem.Name = "ViewDepartmentsToolStripMenuItem"
        Me.ViewDepartmentsToolStripMenuItem.Size = New System.Drawing.Size(198, 24)
        Me.ViewDepartmentsToolStripMenuItem.Text = "View Departments"
        '
        'AddDepartmentToolStripMenuItem
        '
        Me.AddDepartmentToolStripMenuItem.Name = "AddDepartmentToolStripMenuItem"
        Me.AddDepartmentToolStripMenuItem.Size = New System.Drawing.Size(198, 24)
        Me.AddDepartmentToolStripMenuItem.Text = "Add Department"
        '
        'LogoutToolStripMenuItem
        '
        Me.LogoutToolStripMenuItem.Image = My.Resources.Resources.logout
        Me.LogoutToolStripMenuItem.Name = "LogoutToolStripMenuItem"
        Me.LogoutToolStripMenuItem.Size = New System.Drawing.Size(81, 23)
        Me.LogoutToolStripMenuItem.Text = "Logout"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 539)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(86, 17)
        Me.ToolStripStatusLabel1.Text = "Logged in As :"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.Image = CType(resources.GetObject("ToolStripStatusLabel2.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(145, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.timeText)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.dateText)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dashboard"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EnterReportPerSectorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EconomicReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OilSectorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgricultureReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransportReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportAndImportReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents LogoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timeText As System.Windows.Forms.Label
    Friend WithEvents dateText As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ViewAgricultureReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewPetroleumReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewTourismReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewTransportReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewExportAndImportReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageUsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewUsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddUsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewUserReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents DepartmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewDepartmentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddDepartmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
