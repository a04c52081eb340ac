<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdAboutOriginal As System.Windows.Forms.Button
	Public WithEvents tmrUpdate As System.Windows.Forms.Timer
	Public WithEvents fraTotalRAM As System.Windows.Forms.GroupBox
	Public WithEvents fraFreeRam As System.Windows.Forms.GroupBox
	Public WithEvents fraPercentFree As System.Windows.Forms.GroupBox
	Public WithEvents fraUsedRam As System.Windows.Forms.GroupBox
	Public WithEvents fraPercentUsed As System.Windows.Forms.GroupBox
	Public WithEvents fraStatus As System.Windows.Forms.GroupBox
	Public WithEvents lblUsedRam As System.Windows.Forms.Label
	Public WithEvents picUsedRam As System.Windows.Forms.Panel
	Public WithEvents fraMtrUsedRAM As System.Windows.Forms.GroupBox
	Public WithEvents lblFreeRam As System.Windows.Forms.Label
	Public WithEvents picFreeRam As System.Windows.Forms.Panel
	Public WithEvents fraMtrFreeRAM As System.Windows.Forms.GroupBox
	Public WithEvents lblSpeed As System.Windows.Forms.Label
	Public WithEvents picSpeed As System.Windows.Forms.Panel
	Public WithEvents fraMtrSpeed As System.Windows.Forms.GroupBox
	Public WithEvents fraSpeedChecker As System.Windows.Forms.GroupBox
	Public WithEvents lblUsedPage As System.Windows.Forms.Label
	Public WithEvents picPercentGB As System.Windows.Forms.Panel
	Public WithEvents fraUsedPage As System.Windows.Forms.GroupBox
    Friend WithEvents pnlUsedRam As System.Windows.Forms.Panel
    Friend WithEvents pnlFreeRam As System.Windows.Forms.Panel
    Friend WithEvents pnlSpeed As System.Windows.Forms.Panel
    Friend WithEvents pnlPercentGB As System.Windows.Forms.Panel
    Friend WithEvents mtrUsedRam As System.Windows.Forms.Panel
    Friend WithEvents mtrFreeRam As System.Windows.Forms.Panel
    Friend WithEvents mtrSpeed As System.Windows.Forms.Panel
    Friend WithEvents mtrUsedPage As System.Windows.Forms.Panel
	Public WithEvents txtTotal As System.Windows.Forms.TextBox
	Public WithEvents txtFree As System.Windows.Forms.TextBox
	Public WithEvents txtPercentFree As System.Windows.Forms.TextBox
	Public WithEvents txtUsed As System.Windows.Forms.TextBox
	Public WithEvents txtPercentUsed As System.Windows.Forms.TextBox
	Public WithEvents txtStatus As System.Windows.Forms.TextBox
	Public WithEvents cmdAboutUpdate As System.Windows.Forms.Button
    Friend WithEvents lblCpuSpeed As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblManfacturer As System.Windows.Forms.Label
    Friend WithEvents lblNumCpu As System.Windows.Forms.Label
    Friend WithEvents lblL2CacheSize As System.Windows.Forms.Label
    Friend WithEvents lblFsbSpeed As System.Windows.Forms.Label
    Friend WithEvents lblSocket As System.Windows.Forms.Label
    Friend WithEvents lblL2CacheSpeed As System.Windows.Forms.Label
    Friend WithEvents picCPU As System.Windows.Forms.PictureBox
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents picHeader As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents fraAvailPage As System.Windows.Forms.GroupBox
    Public WithEvents txtAvailPage As System.Windows.Forms.TextBox
    Public WithEvents fraPageStatus As System.Windows.Forms.GroupBox
    Public WithEvents txtPageStatus As System.Windows.Forms.TextBox
    Public WithEvents fraTotalPage As System.Windows.Forms.GroupBox
    Public WithEvents txtTotalPage As System.Windows.Forms.TextBox
    Friend WithEvents lblPhysical As System.Windows.Forms.Label
    Friend WithEvents lblPageFile As System.Windows.Forms.Label
    Friend WithEvents lblOrginal As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdAboutOriginal = New System.Windows.Forms.Button
        Me.tmrUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.fraTotalRAM = New System.Windows.Forms.GroupBox
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.fraFreeRam = New System.Windows.Forms.GroupBox
        Me.txtFree = New System.Windows.Forms.TextBox
        Me.fraPercentFree = New System.Windows.Forms.GroupBox
        Me.txtPercentFree = New System.Windows.Forms.TextBox
        Me.fraUsedRam = New System.Windows.Forms.GroupBox
        Me.txtUsed = New System.Windows.Forms.TextBox
        Me.fraPercentUsed = New System.Windows.Forms.GroupBox
        Me.txtPercentUsed = New System.Windows.Forms.TextBox
        Me.fraStatus = New System.Windows.Forms.GroupBox
        Me.txtStatus = New System.Windows.Forms.TextBox
        Me.fraMtrUsedRAM = New System.Windows.Forms.GroupBox
        Me.picUsedRam = New System.Windows.Forms.Panel
        Me.mtrUsedRam = New System.Windows.Forms.Panel
        Me.pnlUsedRam = New System.Windows.Forms.Panel
        Me.lblUsedRam = New System.Windows.Forms.Label
        Me.fraMtrFreeRAM = New System.Windows.Forms.GroupBox
        Me.picFreeRam = New System.Windows.Forms.Panel
        Me.mtrFreeRam = New System.Windows.Forms.Panel
        Me.pnlFreeRam = New System.Windows.Forms.Panel
        Me.lblFreeRam = New System.Windows.Forms.Label
        Me.fraMtrSpeed = New System.Windows.Forms.GroupBox
        Me.picSpeed = New System.Windows.Forms.Panel
        Me.mtrSpeed = New System.Windows.Forms.Panel
        Me.pnlSpeed = New System.Windows.Forms.Panel
        Me.lblSpeed = New System.Windows.Forms.Label
        Me.fraSpeedChecker = New System.Windows.Forms.GroupBox
        Me.picCPU = New System.Windows.Forms.PictureBox
        Me.lblSocket = New System.Windows.Forms.Label
        Me.lblL2CacheSpeed = New System.Windows.Forms.Label
        Me.lblL2CacheSize = New System.Windows.Forms.Label
        Me.lblFsbSpeed = New System.Windows.Forms.Label
        Me.lblCpuSpeed = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblDescription = New System.Windows.Forms.Label
        Me.lblManfacturer = New System.Windows.Forms.Label
        Me.lblNumCpu = New System.Windows.Forms.Label
        Me.fraUsedPage = New System.Windows.Forms.GroupBox
        Me.picPercentGB = New System.Windows.Forms.Panel
        Me.mtrUsedPage = New System.Windows.Forms.Panel
        Me.pnlPercentGB = New System.Windows.Forms.Panel
        Me.lblUsedPage = New System.Windows.Forms.Label
        Me.cmdAboutUpdate = New System.Windows.Forms.Button
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.picHeader = New System.Windows.Forms.PictureBox
        Me.fraAvailPage = New System.Windows.Forms.GroupBox
        Me.txtAvailPage = New System.Windows.Forms.TextBox
        Me.fraPageStatus = New System.Windows.Forms.GroupBox
        Me.txtPageStatus = New System.Windows.Forms.TextBox
        Me.fraTotalPage = New System.Windows.Forms.GroupBox
        Me.txtTotalPage = New System.Windows.Forms.TextBox
        Me.lblPhysical = New System.Windows.Forms.Label
        Me.lblPageFile = New System.Windows.Forms.Label
        Me.lblOrginal = New System.Windows.Forms.Label
        Me.fraTotalRAM.SuspendLayout()
        Me.fraFreeRam.SuspendLayout()
        Me.fraPercentFree.SuspendLayout()
        Me.fraUsedRam.SuspendLayout()
        Me.fraPercentUsed.SuspendLayout()
        Me.fraStatus.SuspendLayout()
        Me.fraMtrUsedRAM.SuspendLayout()
        Me.picUsedRam.SuspendLayout()
        Me.fraMtrFreeRAM.SuspendLayout()
        Me.picFreeRam.SuspendLayout()
        Me.fraMtrSpeed.SuspendLayout()
        Me.picSpeed.SuspendLayout()
        Me.fraSpeedChecker.SuspendLayout()
        CType(Me.picCPU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraUsedPage.SuspendLayout()
        Me.picPercentGB.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        CType(Me.picHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAvailPage.SuspendLayout()
        Me.fraPageStatus.SuspendLayout()
        Me.fraTotalPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Image = My.Resources.Resources._Exit
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.Location = New System.Drawing.Point(348, 462)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(88, 23)
        Me.cmdExit.TabIndex = 1
        Me.cmdExit.Text = "关闭"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdAboutOriginal
        '
        Me.cmdAboutOriginal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdAboutOriginal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAboutOriginal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAboutOriginal.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cmdAboutOriginal.ForeColor = System.Drawing.Color.Black
        Me.cmdAboutOriginal.Image = My.Resources.Resources.About
        Me.cmdAboutOriginal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAboutOriginal.Location = New System.Drawing.Point(152, 462)
        Me.cmdAboutOriginal.Name = "cmdAboutOriginal"
        Me.cmdAboutOriginal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAboutOriginal.Size = New System.Drawing.Size(88, 23)
        Me.cmdAboutOriginal.TabIndex = 3
        Me.cmdAboutOriginal.Text = "原作"
        Me.cmdAboutOriginal.UseVisualStyleBackColor = True
        '
        'tmrUpdate
        '
        Me.tmrUpdate.Interval = 2500
        '
        'fraTotalRAM
        '
        Me.fraTotalRAM.BackColor = System.Drawing.Color.Transparent
        Me.fraTotalRAM.Controls.Add(Me.txtTotal)
        Me.fraTotalRAM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTotalRAM.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraTotalRAM.Location = New System.Drawing.Point(5, 52)
        Me.fraTotalRAM.Name = "fraTotalRAM"
        Me.fraTotalRAM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTotalRAM.Size = New System.Drawing.Size(137, 45)
        Me.fraTotalRAM.TabIndex = 2
        Me.fraTotalRAM.TabStop = False
        Me.fraTotalRAM.Text = "总物理内存"
        '
        'txtTotal
        '
        Me.txtTotal.AcceptsReturn = True
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotal.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.ForeColor = System.Drawing.Color.Black
        Me.txtTotal.Location = New System.Drawing.Point(8, 22)
        Me.txtTotal.MaxLength = 0
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotal.Size = New System.Drawing.Size(121, 22)
        Me.txtTotal.TabIndex = 4
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fraFreeRam
        '
        Me.fraFreeRam.BackColor = System.Drawing.Color.Transparent
        Me.fraFreeRam.Controls.Add(Me.txtFree)
        Me.fraFreeRam.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFreeRam.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraFreeRam.Location = New System.Drawing.Point(149, 52)
        Me.fraFreeRam.Name = "fraFreeRam"
        Me.fraFreeRam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFreeRam.Size = New System.Drawing.Size(137, 45)
        Me.fraFreeRam.TabIndex = 4
        Me.fraFreeRam.TabStop = False
        Me.fraFreeRam.Text = "剩余物理内存"
        '
        'txtFree
        '
        Me.txtFree.AcceptsReturn = True
        Me.txtFree.BackColor = System.Drawing.Color.White
        Me.txtFree.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFree.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFree.ForeColor = System.Drawing.Color.Black
        Me.txtFree.Location = New System.Drawing.Point(8, 22)
        Me.txtFree.MaxLength = 0
        Me.txtFree.Name = "txtFree"
        Me.txtFree.ReadOnly = True
        Me.txtFree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFree.Size = New System.Drawing.Size(121, 22)
        Me.txtFree.TabIndex = 1
        Me.txtFree.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fraPercentFree
        '
        Me.fraPercentFree.BackColor = System.Drawing.Color.Transparent
        Me.fraPercentFree.Controls.Add(Me.txtPercentFree)
        Me.fraPercentFree.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPercentFree.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraPercentFree.Location = New System.Drawing.Point(293, 52)
        Me.fraPercentFree.Name = "fraPercentFree"
        Me.fraPercentFree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPercentFree.Size = New System.Drawing.Size(145, 45)
        Me.fraPercentFree.TabIndex = 5
        Me.fraPercentFree.TabStop = False
        Me.fraPercentFree.Text = "% 剩余物理内存"
        '
        'txtPercentFree
        '
        Me.txtPercentFree.AcceptsReturn = True
        Me.txtPercentFree.BackColor = System.Drawing.Color.White
        Me.txtPercentFree.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPercentFree.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPercentFree.ForeColor = System.Drawing.Color.Black
        Me.txtPercentFree.Location = New System.Drawing.Point(8, 22)
        Me.txtPercentFree.MaxLength = 0
        Me.txtPercentFree.Name = "txtPercentFree"
        Me.txtPercentFree.ReadOnly = True
        Me.txtPercentFree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPercentFree.Size = New System.Drawing.Size(121, 22)
        Me.txtPercentFree.TabIndex = 2
        Me.txtPercentFree.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fraUsedRam
        '
        Me.fraUsedRam.BackColor = System.Drawing.Color.Transparent
        Me.fraUsedRam.Controls.Add(Me.txtUsed)
        Me.fraUsedRam.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraUsedRam.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraUsedRam.Location = New System.Drawing.Point(5, 103)
        Me.fraUsedRam.Name = "fraUsedRam"
        Me.fraUsedRam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraUsedRam.Size = New System.Drawing.Size(137, 45)
        Me.fraUsedRam.TabIndex = 8
        Me.fraUsedRam.TabStop = False
        Me.fraUsedRam.Text = "已用物理内存"
        '
        'txtUsed
        '
        Me.txtUsed.AcceptsReturn = True
        Me.txtUsed.BackColor = System.Drawing.Color.White
        Me.txtUsed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUsed.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsed.ForeColor = System.Drawing.Color.Black
        Me.txtUsed.Location = New System.Drawing.Point(8, 22)
        Me.txtUsed.MaxLength = 0
        Me.txtUsed.Name = "txtUsed"
        Me.txtUsed.ReadOnly = True
        Me.txtUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUsed.Size = New System.Drawing.Size(121, 22)
        Me.txtUsed.TabIndex = 8
        Me.txtUsed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fraPercentUsed
        '
        Me.fraPercentUsed.BackColor = System.Drawing.Color.Transparent
        Me.fraPercentUsed.Controls.Add(Me.txtPercentUsed)
        Me.fraPercentUsed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPercentUsed.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraPercentUsed.Location = New System.Drawing.Point(149, 103)
        Me.fraPercentUsed.Name = "fraPercentUsed"
        Me.fraPercentUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPercentUsed.Size = New System.Drawing.Size(137, 45)
        Me.fraPercentUsed.TabIndex = 9
        Me.fraPercentUsed.TabStop = False
        Me.fraPercentUsed.Text = "% 已用物理内存"
        '
        'txtPercentUsed
        '
        Me.txtPercentUsed.AcceptsReturn = True
        Me.txtPercentUsed.BackColor = System.Drawing.Color.White
        Me.txtPercentUsed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPercentUsed.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPercentUsed.ForeColor = System.Drawing.Color.Black
        Me.txtPercentUsed.Location = New System.Drawing.Point(8, 22)
        Me.txtPercentUsed.MaxLength = 0
        Me.txtPercentUsed.Name = "txtPercentUsed"
        Me.txtPercentUsed.ReadOnly = True
        Me.txtPercentUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPercentUsed.Size = New System.Drawing.Size(121, 22)
        Me.txtPercentUsed.TabIndex = 7
        Me.txtPercentUsed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fraStatus
        '
        Me.fraStatus.BackColor = System.Drawing.Color.Transparent
        Me.fraStatus.Controls.Add(Me.txtStatus)
        Me.fraStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraStatus.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraStatus.Location = New System.Drawing.Point(293, 103)
        Me.fraStatus.Name = "fraStatus"
        Me.fraStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraStatus.Size = New System.Drawing.Size(145, 45)
        Me.fraStatus.TabIndex = 10
        Me.fraStatus.TabStop = False
        Me.fraStatus.Text = "物理内存状态"
        '
        'txtStatus
        '
        Me.txtStatus.AcceptsReturn = True
        Me.txtStatus.BackColor = System.Drawing.Color.White
        Me.txtStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatus.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.ForeColor = System.Drawing.Color.Black
        Me.txtStatus.Location = New System.Drawing.Point(8, 22)
        Me.txtStatus.MaxLength = 0
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.ReadOnly = True
        Me.txtStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatus.Size = New System.Drawing.Size(121, 22)
        Me.txtStatus.TabIndex = 12
        Me.txtStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fraMtrUsedRAM
        '
        Me.fraMtrUsedRAM.BackColor = System.Drawing.Color.Transparent
        Me.fraMtrUsedRAM.Controls.Add(Me.picUsedRam)
        Me.fraMtrUsedRAM.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMtrUsedRAM.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraMtrUsedRAM.Location = New System.Drawing.Point(10, 225)
        Me.fraMtrUsedRAM.Name = "fraMtrUsedRAM"
        Me.fraMtrUsedRAM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMtrUsedRAM.Size = New System.Drawing.Size(65, 230)
        Me.fraMtrUsedRAM.TabIndex = 15
        Me.fraMtrUsedRAM.TabStop = False
        Me.fraMtrUsedRAM.Text = "已用"
        '
        'picUsedRam
        '
        Me.picUsedRam.BackColor = System.Drawing.Color.Black
        Me.picUsedRam.Controls.Add(Me.mtrUsedRam)
        Me.picUsedRam.Controls.Add(Me.pnlUsedRam)
        Me.picUsedRam.Controls.Add(Me.lblUsedRam)
        Me.picUsedRam.Cursor = System.Windows.Forms.Cursors.Default
        Me.picUsedRam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picUsedRam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picUsedRam.Location = New System.Drawing.Point(8, 15)
        Me.picUsedRam.Name = "picUsedRam"
        Me.picUsedRam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picUsedRam.Size = New System.Drawing.Size(48, 207)
        Me.picUsedRam.TabIndex = 26
        Me.picUsedRam.TabStop = True
        '
        'mtrUsedRam
        '
        Me.mtrUsedRam.BackColor = System.Drawing.Color.Black
        Me.mtrUsedRam.Location = New System.Drawing.Point(8, 11)
        Me.mtrUsedRam.Name = "mtrUsedRam"
        Me.mtrUsedRam.Size = New System.Drawing.Size(32, 171)
        Me.mtrUsedRam.TabIndex = 37
        '
        'pnlUsedRam
        '
        Me.pnlUsedRam.BackColor = System.Drawing.Color.Lime
        Me.pnlUsedRam.Location = New System.Drawing.Point(8, 11)
        Me.pnlUsedRam.Name = "pnlUsedRam"
        Me.pnlUsedRam.Size = New System.Drawing.Size(32, 171)
        Me.pnlUsedRam.TabIndex = 35
        '
        'lblUsedRam
        '
        Me.lblUsedRam.BackColor = System.Drawing.Color.Black
        Me.lblUsedRam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUsedRam.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsedRam.ForeColor = System.Drawing.Color.Lime
        Me.lblUsedRam.Location = New System.Drawing.Point(0, 186)
        Me.lblUsedRam.Name = "lblUsedRam"
        Me.lblUsedRam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUsedRam.Size = New System.Drawing.Size(48, 16)
        Me.lblUsedRam.TabIndex = 34
        Me.lblUsedRam.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraMtrFreeRAM
        '
        Me.fraMtrFreeRAM.BackColor = System.Drawing.Color.Transparent
        Me.fraMtrFreeRAM.Controls.Add(Me.picFreeRam)
        Me.fraMtrFreeRAM.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMtrFreeRAM.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraMtrFreeRAM.Location = New System.Drawing.Point(82, 225)
        Me.fraMtrFreeRAM.Name = "fraMtrFreeRAM"
        Me.fraMtrFreeRAM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMtrFreeRAM.Size = New System.Drawing.Size(65, 230)
        Me.fraMtrFreeRAM.TabIndex = 16
        Me.fraMtrFreeRAM.TabStop = False
        Me.fraMtrFreeRAM.Text = "剩余"
        '
        'picFreeRam
        '
        Me.picFreeRam.BackColor = System.Drawing.Color.Black
        Me.picFreeRam.Controls.Add(Me.mtrFreeRam)
        Me.picFreeRam.Controls.Add(Me.pnlFreeRam)
        Me.picFreeRam.Controls.Add(Me.lblFreeRam)
        Me.picFreeRam.Cursor = System.Windows.Forms.Cursors.Default
        Me.picFreeRam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picFreeRam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picFreeRam.Location = New System.Drawing.Point(8, 15)
        Me.picFreeRam.Name = "picFreeRam"
        Me.picFreeRam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picFreeRam.Size = New System.Drawing.Size(48, 207)
        Me.picFreeRam.TabIndex = 27
        Me.picFreeRam.TabStop = True
        '
        'mtrFreeRam
        '
        Me.mtrFreeRam.BackColor = System.Drawing.Color.Black
        Me.mtrFreeRam.Location = New System.Drawing.Point(8, 11)
        Me.mtrFreeRam.Name = "mtrFreeRam"
        Me.mtrFreeRam.Size = New System.Drawing.Size(32, 171)
        Me.mtrFreeRam.TabIndex = 38
        '
        'pnlFreeRam
        '
        Me.pnlFreeRam.BackColor = System.Drawing.Color.Lime
        Me.pnlFreeRam.Location = New System.Drawing.Point(8, 11)
        Me.pnlFreeRam.Name = "pnlFreeRam"
        Me.pnlFreeRam.Size = New System.Drawing.Size(32, 171)
        Me.pnlFreeRam.TabIndex = 36
        '
        'lblFreeRam
        '
        Me.lblFreeRam.BackColor = System.Drawing.Color.Black
        Me.lblFreeRam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreeRam.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreeRam.ForeColor = System.Drawing.Color.Lime
        Me.lblFreeRam.Location = New System.Drawing.Point(0, 186)
        Me.lblFreeRam.Name = "lblFreeRam"
        Me.lblFreeRam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreeRam.Size = New System.Drawing.Size(48, 16)
        Me.lblFreeRam.TabIndex = 35
        Me.lblFreeRam.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraMtrSpeed
        '
        Me.fraMtrSpeed.BackColor = System.Drawing.Color.Transparent
        Me.fraMtrSpeed.Controls.Add(Me.picSpeed)
        Me.fraMtrSpeed.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMtrSpeed.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraMtrSpeed.Location = New System.Drawing.Point(226, 225)
        Me.fraMtrSpeed.Name = "fraMtrSpeed"
        Me.fraMtrSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMtrSpeed.Size = New System.Drawing.Size(65, 230)
        Me.fraMtrSpeed.TabIndex = 17
        Me.fraMtrSpeed.TabStop = False
        Me.fraMtrSpeed.Text = "CPU 使用"
        '
        'picSpeed
        '
        Me.picSpeed.BackColor = System.Drawing.Color.Black
        Me.picSpeed.Controls.Add(Me.mtrSpeed)
        Me.picSpeed.Controls.Add(Me.pnlSpeed)
        Me.picSpeed.Controls.Add(Me.lblSpeed)
        Me.picSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSpeed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picSpeed.Location = New System.Drawing.Point(8, 15)
        Me.picSpeed.Name = "picSpeed"
        Me.picSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSpeed.Size = New System.Drawing.Size(48, 207)
        Me.picSpeed.TabIndex = 29
        Me.picSpeed.TabStop = True
        '
        'mtrSpeed
        '
        Me.mtrSpeed.BackColor = System.Drawing.Color.Black
        Me.mtrSpeed.Location = New System.Drawing.Point(8, 11)
        Me.mtrSpeed.Name = "mtrSpeed"
        Me.mtrSpeed.Size = New System.Drawing.Size(32, 171)
        Me.mtrSpeed.TabIndex = 39
        '
        'pnlSpeed
        '
        Me.pnlSpeed.BackColor = System.Drawing.Color.Lime
        Me.pnlSpeed.Location = New System.Drawing.Point(8, 11)
        Me.pnlSpeed.Name = "pnlSpeed"
        Me.pnlSpeed.Size = New System.Drawing.Size(32, 171)
        Me.pnlSpeed.TabIndex = 38
        '
        'lblSpeed
        '
        Me.lblSpeed.BackColor = System.Drawing.Color.Black
        Me.lblSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpeed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed.ForeColor = System.Drawing.Color.Lime
        Me.lblSpeed.Location = New System.Drawing.Point(0, 186)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpeed.Size = New System.Drawing.Size(48, 16)
        Me.lblSpeed.TabIndex = 37
        Me.lblSpeed.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraSpeedChecker
        '
        Me.fraSpeedChecker.BackColor = System.Drawing.Color.Transparent
        Me.fraSpeedChecker.Controls.Add(Me.picCPU)
        Me.fraSpeedChecker.Controls.Add(Me.lblSocket)
        Me.fraSpeedChecker.Controls.Add(Me.lblL2CacheSpeed)
        Me.fraSpeedChecker.Controls.Add(Me.lblL2CacheSize)
        Me.fraSpeedChecker.Controls.Add(Me.lblFsbSpeed)
        Me.fraSpeedChecker.Controls.Add(Me.lblCpuSpeed)
        Me.fraSpeedChecker.Controls.Add(Me.lblName)
        Me.fraSpeedChecker.Controls.Add(Me.lblDescription)
        Me.fraSpeedChecker.Controls.Add(Me.lblManfacturer)
        Me.fraSpeedChecker.Controls.Add(Me.lblNumCpu)
        Me.fraSpeedChecker.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.fraSpeedChecker.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraSpeedChecker.Location = New System.Drawing.Point(298, 225)
        Me.fraSpeedChecker.Name = "fraSpeedChecker"
        Me.fraSpeedChecker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSpeedChecker.Size = New System.Drawing.Size(137, 230)
        Me.fraSpeedChecker.TabIndex = 10
        Me.fraSpeedChecker.TabStop = False
        Me.fraSpeedChecker.Text = "CPU 信息"
        '
        'picCPU
        '
        Me.picCPU.Image = My.Resources.Resources.CPU_48x48
        Me.picCPU.Location = New System.Drawing.Point(52, 22)
        Me.picCPU.Name = "picCPU"
        Me.picCPU.Size = New System.Drawing.Size(32, 30)
        Me.picCPU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCPU.TabIndex = 9
        Me.picCPU.TabStop = False
        '
        'lblSocket
        '
        Me.lblSocket.ForeColor = System.Drawing.Color.Black
        Me.lblSocket.Location = New System.Drawing.Point(8, 207)
        Me.lblSocket.Name = "lblSocket"
        Me.lblSocket.Size = New System.Drawing.Size(120, 15)
        Me.lblSocket.TabIndex = 8
        '
        'lblL2CacheSpeed
        '
        Me.lblL2CacheSpeed.ForeColor = System.Drawing.Color.Black
        Me.lblL2CacheSpeed.Location = New System.Drawing.Point(8, 188)
        Me.lblL2CacheSpeed.Name = "lblL2CacheSpeed"
        Me.lblL2CacheSpeed.Size = New System.Drawing.Size(120, 15)
        Me.lblL2CacheSpeed.TabIndex = 7
        '
        'lblL2CacheSize
        '
        Me.lblL2CacheSize.ForeColor = System.Drawing.Color.Black
        Me.lblL2CacheSize.Location = New System.Drawing.Point(8, 170)
        Me.lblL2CacheSize.Name = "lblL2CacheSize"
        Me.lblL2CacheSize.Size = New System.Drawing.Size(120, 15)
        Me.lblL2CacheSize.TabIndex = 6
        '
        'lblFsbSpeed
        '
        Me.lblFsbSpeed.ForeColor = System.Drawing.Color.Black
        Me.lblFsbSpeed.Location = New System.Drawing.Point(8, 151)
        Me.lblFsbSpeed.Name = "lblFsbSpeed"
        Me.lblFsbSpeed.Size = New System.Drawing.Size(120, 15)
        Me.lblFsbSpeed.TabIndex = 5
        '
        'lblCpuSpeed
        '
        Me.lblCpuSpeed.ForeColor = System.Drawing.Color.Black
        Me.lblCpuSpeed.Location = New System.Drawing.Point(8, 133)
        Me.lblCpuSpeed.Name = "lblCpuSpeed"
        Me.lblCpuSpeed.Size = New System.Drawing.Size(120, 15)
        Me.lblCpuSpeed.TabIndex = 4
        '
        'lblName
        '
        Me.lblName.ForeColor = System.Drawing.Color.Black
        Me.lblName.Location = New System.Drawing.Point(8, 114)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(120, 15)
        Me.lblName.TabIndex = 3
        '
        'lblDescription
        '
        Me.lblDescription.ForeColor = System.Drawing.Color.Black
        Me.lblDescription.Location = New System.Drawing.Point(8, 96)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(120, 15)
        Me.lblDescription.TabIndex = 2
        '
        'lblManfacturer
        '
        Me.lblManfacturer.ForeColor = System.Drawing.Color.Black
        Me.lblManfacturer.Location = New System.Drawing.Point(8, 78)
        Me.lblManfacturer.Name = "lblManfacturer"
        Me.lblManfacturer.Size = New System.Drawing.Size(120, 15)
        Me.lblManfacturer.TabIndex = 1
        '
        'lblNumCpu
        '
        Me.lblNumCpu.ForeColor = System.Drawing.Color.Black
        Me.lblNumCpu.Location = New System.Drawing.Point(8, 59)
        Me.lblNumCpu.Name = "lblNumCpu"
        Me.lblNumCpu.Size = New System.Drawing.Size(120, 15)
        Me.lblNumCpu.TabIndex = 0
        '
        'fraUsedPage
        '
        Me.fraUsedPage.BackColor = System.Drawing.Color.Transparent
        Me.fraUsedPage.Controls.Add(Me.picPercentGB)
        Me.fraUsedPage.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraUsedPage.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraUsedPage.Location = New System.Drawing.Point(154, 225)
        Me.fraUsedPage.Name = "fraUsedPage"
        Me.fraUsedPage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraUsedPage.Size = New System.Drawing.Size(65, 230)
        Me.fraUsedPage.TabIndex = 25
        Me.fraUsedPage.TabStop = False
        Me.fraUsedPage.Text = "已用"
        '
        'picPercentGB
        '
        Me.picPercentGB.BackColor = System.Drawing.Color.Black
        Me.picPercentGB.Controls.Add(Me.mtrUsedPage)
        Me.picPercentGB.Controls.Add(Me.pnlPercentGB)
        Me.picPercentGB.Controls.Add(Me.lblUsedPage)
        Me.picPercentGB.Cursor = System.Windows.Forms.Cursors.Default
        Me.picPercentGB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picPercentGB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picPercentGB.Location = New System.Drawing.Point(8, 15)
        Me.picPercentGB.Name = "picPercentGB"
        Me.picPercentGB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picPercentGB.Size = New System.Drawing.Size(48, 207)
        Me.picPercentGB.TabIndex = 28
        Me.picPercentGB.TabStop = True
        '
        'mtrUsedPage
        '
        Me.mtrUsedPage.BackColor = System.Drawing.Color.Black
        Me.mtrUsedPage.Location = New System.Drawing.Point(8, 11)
        Me.mtrUsedPage.Name = "mtrUsedPage"
        Me.mtrUsedPage.Size = New System.Drawing.Size(32, 171)
        Me.mtrUsedPage.TabIndex = 38
        '
        'pnlPercentGB
        '
        Me.pnlPercentGB.BackColor = System.Drawing.Color.Lime
        Me.pnlPercentGB.Location = New System.Drawing.Point(8, 11)
        Me.pnlPercentGB.Name = "pnlPercentGB"
        Me.pnlPercentGB.Size = New System.Drawing.Size(32, 171)
        Me.pnlPercentGB.TabIndex = 37
        '
        'lblUsedPage
        '
        Me.lblUsedPage.BackColor = System.Drawing.Color.Black
        Me.lblUsedPage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUsedPage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsedPage.ForeColor = System.Drawing.Color.Lime
        Me.lblUsedPage.Location = New System.Drawing.Point(0, 186)
        Me.lblUsedPage.Name = "lblUsedPage"
        Me.lblUsedPage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUsedPage.Size = New System.Drawing.Size(48, 16)
        Me.lblUsedPage.TabIndex = 36
        Me.lblUsedPage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdAboutUpdate
        '
        Me.cmdAboutUpdate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdAboutUpdate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAboutUpdate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAboutUpdate.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cmdAboutUpdate.ForeColor = System.Drawing.Color.Black
        Me.cmdAboutUpdate.Image = My.Resources.Resources.About
        Me.cmdAboutUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAboutUpdate.Location = New System.Drawing.Point(250, 462)
        Me.cmdAboutUpdate.Name = "cmdAboutUpdate"
        Me.cmdAboutUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAboutUpdate.Size = New System.Drawing.Size(88, 23)
        Me.cmdAboutUpdate.TabIndex = 2
        Me.cmdAboutUpdate.Text = "改进"
        Me.cmdAboutUpdate.UseVisualStyleBackColor = True
        '
        'pnlHeader
        '
        Me.pnlHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlHeader.BackgroundImage = My.Resources.Resources.Blue_Background_Modified
        Me.pnlHeader.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlHeader.Controls.Add(Me.lblTitle)
        Me.pnlHeader.Controls.Add(Me.picHeader)
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(444, 44)
        Me.pnlHeader.TabIndex = 42
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblTitle.Location = New System.Drawing.Point(72, 11)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(256, 21)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "内存性能状态指示器 2.0 星辰"
        '
        'picHeader
        '
        Me.picHeader.BackColor = System.Drawing.Color.Transparent
        Me.picHeader.Image = My.Resources.Resources.RAM_48x48
        Me.picHeader.Location = New System.Drawing.Point(12, 0)
        Me.picHeader.Name = "picHeader"
        Me.picHeader.Size = New System.Drawing.Size(48, 44)
        Me.picHeader.TabIndex = 0
        Me.picHeader.TabStop = False
        '
        'fraAvailPage
        '
        Me.fraAvailPage.BackColor = System.Drawing.Color.Transparent
        Me.fraAvailPage.Controls.Add(Me.txtAvailPage)
        Me.fraAvailPage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAvailPage.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraAvailPage.Location = New System.Drawing.Point(149, 155)
        Me.fraAvailPage.Name = "fraAvailPage"
        Me.fraAvailPage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraAvailPage.Size = New System.Drawing.Size(137, 45)
        Me.fraAvailPage.TabIndex = 44
        Me.fraAvailPage.TabStop = False
        Me.fraAvailPage.Text = "可用页面文件"
        '
        'txtAvailPage
        '
        Me.txtAvailPage.AcceptsReturn = True
        Me.txtAvailPage.BackColor = System.Drawing.Color.White
        Me.txtAvailPage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAvailPage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAvailPage.ForeColor = System.Drawing.Color.Black
        Me.txtAvailPage.Location = New System.Drawing.Point(8, 22)
        Me.txtAvailPage.MaxLength = 0
        Me.txtAvailPage.Name = "txtAvailPage"
        Me.txtAvailPage.ReadOnly = True
        Me.txtAvailPage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAvailPage.Size = New System.Drawing.Size(121, 22)
        Me.txtAvailPage.TabIndex = 7
        Me.txtAvailPage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fraPageStatus
        '
        Me.fraPageStatus.BackColor = System.Drawing.Color.Transparent
        Me.fraPageStatus.Controls.Add(Me.txtPageStatus)
        Me.fraPageStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPageStatus.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraPageStatus.Location = New System.Drawing.Point(293, 155)
        Me.fraPageStatus.Name = "fraPageStatus"
        Me.fraPageStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPageStatus.Size = New System.Drawing.Size(145, 45)
        Me.fraPageStatus.TabIndex = 45
        Me.fraPageStatus.TabStop = False
        Me.fraPageStatus.Text = "页面文件状态"
        '
        'txtPageStatus
        '
        Me.txtPageStatus.AcceptsReturn = True
        Me.txtPageStatus.BackColor = System.Drawing.Color.White
        Me.txtPageStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPageStatus.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPageStatus.ForeColor = System.Drawing.Color.Black
        Me.txtPageStatus.Location = New System.Drawing.Point(8, 22)
        Me.txtPageStatus.MaxLength = 0
        Me.txtPageStatus.Name = "txtPageStatus"
        Me.txtPageStatus.ReadOnly = True
        Me.txtPageStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPageStatus.Size = New System.Drawing.Size(121, 22)
        Me.txtPageStatus.TabIndex = 12
        Me.txtPageStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fraTotalPage
        '
        Me.fraTotalPage.BackColor = System.Drawing.Color.Transparent
        Me.fraTotalPage.Controls.Add(Me.txtTotalPage)
        Me.fraTotalPage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTotalPage.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.fraTotalPage.Location = New System.Drawing.Point(5, 155)
        Me.fraTotalPage.Name = "fraTotalPage"
        Me.fraTotalPage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTotalPage.Size = New System.Drawing.Size(137, 45)
        Me.fraTotalPage.TabIndex = 43
        Me.fraTotalPage.TabStop = False
        Me.fraTotalPage.Text = "总页面文件"
        '
        'txtTotalPage
        '
        Me.txtTotalPage.AcceptsReturn = True
        Me.txtTotalPage.BackColor = System.Drawing.Color.White
        Me.txtTotalPage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalPage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalPage.ForeColor = System.Drawing.Color.Black
        Me.txtTotalPage.Location = New System.Drawing.Point(8, 22)
        Me.txtTotalPage.MaxLength = 0
        Me.txtTotalPage.Name = "txtTotalPage"
        Me.txtTotalPage.ReadOnly = True
        Me.txtTotalPage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalPage.Size = New System.Drawing.Size(121, 22)
        Me.txtTotalPage.TabIndex = 8
        Me.txtTotalPage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPhysical
        '
        Me.lblPhysical.AutoSize = True
        Me.lblPhysical.BackColor = System.Drawing.Color.Transparent
        Me.lblPhysical.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblPhysical.Location = New System.Drawing.Point(36, 207)
        Me.lblPhysical.Name = "lblPhysical"
        Me.lblPhysical.Size = New System.Drawing.Size(53, 12)
        Me.lblPhysical.TabIndex = 46
        Me.lblPhysical.Text = "物理内存"
        '
        'lblPageFile
        '
        Me.lblPageFile.AutoSize = True
        Me.lblPageFile.BackColor = System.Drawing.Color.Transparent
        Me.lblPageFile.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblPageFile.Location = New System.Drawing.Point(161, 207)
        Me.lblPageFile.Name = "lblPageFile"
        Me.lblPageFile.Size = New System.Drawing.Size(53, 12)
        Me.lblPageFile.TabIndex = 47
        Me.lblPageFile.Text = "页面文件"
        '
        'lblOrginal
        '
        Me.lblOrginal.AutoSize = True
        Me.lblOrginal.BackColor = System.Drawing.Color.Transparent
        Me.lblOrginal.Location = New System.Drawing.Point(8, 467)
        Me.lblOrginal.Name = "lblOrginal"
        Me.lblOrginal.Size = New System.Drawing.Size(125, 12)
        Me.lblOrginal.TabIndex = 48
        Me.lblOrginal.Text = "http://www.sample.example"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.BackgroundOffWhite
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(443, 492)
        Me.Controls.Add(Me.lblOrginal)
        Me.Controls.Add(Me.lblPageFile)
        Me.Controls.Add(Me.lblPhysical)
        Me.Controls.Add(Me.fraAvailPage)
        Me.Controls.Add(Me.fraPageStatus)
        Me.Controls.Add(Me.fraTotalPage)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.cmdAboutUpdate)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdAboutOriginal)
        Me.Controls.Add(Me.fraTotalRAM)
        Me.Controls.Add(Me.fraFreeRam)
        Me.Controls.Add(Me.fraPercentFree)
        Me.Controls.Add(Me.fraPercentUsed)
        Me.Controls.Add(Me.fraStatus)
        Me.Controls.Add(Me.fraMtrUsedRAM)
        Me.Controls.Add(Me.fraMtrFreeRAM)
        Me.Controls.Add(Me.fraMtrSpeed)
        Me.Controls.Add(Me.fraSpeedChecker)
        Me.Controls.Add(Me.fraUsedPage)
        Me.Controls.Add(Me.fraUsedRam)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "内存性能状态指示器 2.0 星辰网络"
        Me.fraTotalRAM.ResumeLayout(False)
        Me.fraTotalRAM.PerformLayout()
        Me.fraFreeRam.ResumeLayout(False)
        Me.fraFreeRam.PerformLayout()
        Me.fraPercentFree.ResumeLayout(False)
        Me.fraPercentFree.PerformLayout()
        Me.fraUsedRam.ResumeLayout(False)
        Me.fraUsedRam.PerformLayout()
        Me.fraPercentUsed.ResumeLayout(False)
        Me.fraPercentUsed.PerformLayout()
        Me.fraStatus.ResumeLayout(False)
        Me.fraStatus.PerformLayout()
        Me.fraMtrUsedRAM.ResumeLayout(False)
        Me.picUsedRam.ResumeLayout(False)
        Me.fraMtrFreeRAM.ResumeLayout(False)
        Me.picFreeRam.ResumeLayout(False)
        Me.fraMtrSpeed.ResumeLayout(False)
        Me.picSpeed.ResumeLayout(False)
        Me.fraSpeedChecker.ResumeLayout(False)
        CType(Me.picCPU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraUsedPage.ResumeLayout(False)
        Me.picPercentGB.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        CType(Me.picHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAvailPage.ResumeLayout(False)
        Me.fraAvailPage.PerformLayout()
        Me.fraPageStatus.ResumeLayout(False)
        Me.fraPageStatus.PerformLayout()
        Me.fraTotalPage.ResumeLayout(False)
        Me.fraTotalPage.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
