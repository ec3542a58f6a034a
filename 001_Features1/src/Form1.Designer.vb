Partial Class Form1
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents scButton As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents tmrTheme As System.Windows.Forms.Timer
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents AxSonicClickUltra1 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents AxSonicClickUltra2 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra3 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra4 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents AxSonicClickUltra5 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra6 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents AxSonicClickUltra7 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra8 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra9 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra10 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents AxSonicClickUltra11 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra12 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra13 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra14 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents AxSonicClickUltra15 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra16 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents AxSonicClickUltra17 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents AxSonicClickUltra18 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents AxSonicClickUltra20 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents gpMenu As System.Windows.Forms.GroupBox
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents AxSonicClickUltra26 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents AxSonicClickUltra27 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents tmrCustomPos As System.Windows.Forms.Timer
	Friend WithEvents mnuItem4 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents mnuItem3 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents mnuItem2 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents mnuItem1 As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents scSplitButton As AxSonicClickUltraButton.AxSonicClickUltra
	Friend WithEvents scAccessKey As AxSonicClickUltraButton.AxSonicClickUltra
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
		Me.scButton = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label1 = New System.Windows.Forms.Label
		Me.tmrTheme = New System.Windows.Forms.Timer(Me.components)
		Me.Label2 = New System.Windows.Forms.Label
		Me.AxSonicClickUltra1 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label3 = New System.Windows.Forms.Label
		Me.AxSonicClickUltra2 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra3 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra4 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label4 = New System.Windows.Forms.Label
		Me.AxSonicClickUltra5 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra6 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label5 = New System.Windows.Forms.Label
		Me.AxSonicClickUltra7 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra8 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra9 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra10 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label6 = New System.Windows.Forms.Label
		Me.AxSonicClickUltra11 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra12 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra13 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra14 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label7 = New System.Windows.Forms.Label
		Me.AxSonicClickUltra15 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra16 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra17 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label8 = New System.Windows.Forms.Label
		Me.AxSonicClickUltra18 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label9 = New System.Windows.Forms.Label
		Me.scAccessKey = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.AxSonicClickUltra20 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label10 = New System.Windows.Forms.Label
		Me.scSplitButton = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.gpMenu = New System.Windows.Forms.GroupBox
		Me.mnuItem4 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.mnuItem3 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.mnuItem2 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.mnuItem1 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label11 = New System.Windows.Forms.Label
		Me.AxSonicClickUltra26 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.Label12 = New System.Windows.Forms.Label
		Me.AxSonicClickUltra27 = New AxSonicClickUltraButton.AxSonicClickUltra
		Me.tmrCustomPos = New System.Windows.Forms.Timer(Me.components)
		CType(Me.scButton, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.scAccessKey, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.scSplitButton, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gpMenu.SuspendLayout()
		CType(Me.mnuItem4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuItem3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuItem2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuItem1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxSonicClickUltra27, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'scButton
		'
		Me.scButton.Enabled = True
		Me.scButton.Location = New System.Drawing.Point(16, 32)
		Me.scButton.Name = "scButton"
		Me.scButton.OcxState = CType(resources.GetObject("scButton.OcxState"), System.Windows.Forms.AxHost.State)
		Me.scButton.Size = New System.Drawing.Size(120, 48)
		Me.scButton.TabIndex = 0
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(16, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(128, 24)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Button Themes"
		'
		'tmrTheme
		'
		Me.tmrTheme.Enabled = True
		Me.tmrTheme.Interval = 250
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(160, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(128, 24)
		Me.Label2.TabIndex = 3
		Me.Label2.Text = "Custom Theme"
		'
		'AxSonicClickUltra1
		'
		Me.AxSonicClickUltra1.Enabled = True
		Me.AxSonicClickUltra1.Location = New System.Drawing.Point(160, 32)
		Me.AxSonicClickUltra1.Name = "AxSonicClickUltra1"
		Me.AxSonicClickUltra1.OcxState = CType(resources.GetObject("AxSonicClickUltra1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra1.Size = New System.Drawing.Size(120, 48)
		Me.AxSonicClickUltra1.TabIndex = 2
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(16, 88)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(128, 24)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "Button Shapes"
		'
		'AxSonicClickUltra2
		'
		Me.AxSonicClickUltra2.Enabled = True
		Me.AxSonicClickUltra2.Location = New System.Drawing.Point(16, 112)
		Me.AxSonicClickUltra2.Name = "AxSonicClickUltra2"
		Me.AxSonicClickUltra2.OcxState = CType(resources.GetObject("AxSonicClickUltra2.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra2.Size = New System.Drawing.Size(112, 72)
		Me.AxSonicClickUltra2.TabIndex = 4
		'
		'AxSonicClickUltra3
		'
		Me.AxSonicClickUltra3.Enabled = True
		Me.AxSonicClickUltra3.Location = New System.Drawing.Point(136, 112)
		Me.AxSonicClickUltra3.Name = "AxSonicClickUltra3"
		Me.AxSonicClickUltra3.OcxState = CType(resources.GetObject("AxSonicClickUltra3.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra3.Size = New System.Drawing.Size(112, 72)
		Me.AxSonicClickUltra3.TabIndex = 6
		'
		'AxSonicClickUltra4
		'
		Me.AxSonicClickUltra4.Enabled = True
		Me.AxSonicClickUltra4.Location = New System.Drawing.Point(256, 112)
		Me.AxSonicClickUltra4.Name = "AxSonicClickUltra4"
		Me.AxSonicClickUltra4.OcxState = CType(resources.GetObject("AxSonicClickUltra4.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra4.Size = New System.Drawing.Size(112, 72)
		Me.AxSonicClickUltra4.TabIndex = 7
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(16, 192)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(128, 24)
		Me.Label4.TabIndex = 9
		Me.Label4.Text = "Image Themes"
		'
		'AxSonicClickUltra5
		'
		Me.AxSonicClickUltra5.Enabled = True
		Me.AxSonicClickUltra5.Location = New System.Drawing.Point(16, 216)
		Me.AxSonicClickUltra5.Name = "AxSonicClickUltra5"
		Me.AxSonicClickUltra5.OcxState = CType(resources.GetObject("AxSonicClickUltra5.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra5.Size = New System.Drawing.Size(100, 30)
		Me.AxSonicClickUltra5.TabIndex = 8
		'
		'AxSonicClickUltra6
		'
		Me.AxSonicClickUltra6.Enabled = True
		Me.AxSonicClickUltra6.Location = New System.Drawing.Point(128, 216)
		Me.AxSonicClickUltra6.Name = "AxSonicClickUltra6"
		Me.AxSonicClickUltra6.OcxState = CType(resources.GetObject("AxSonicClickUltra6.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra6.Size = New System.Drawing.Size(100, 30)
		Me.AxSonicClickUltra6.TabIndex = 10
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(16, 256)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(128, 24)
		Me.Label5.TabIndex = 12
		Me.Label5.Text = "Button Tint Features"
		'
		'AxSonicClickUltra7
		'
		Me.AxSonicClickUltra7.Enabled = True
		Me.AxSonicClickUltra7.Location = New System.Drawing.Point(16, 280)
		Me.AxSonicClickUltra7.Name = "AxSonicClickUltra7"
		Me.AxSonicClickUltra7.OcxState = CType(resources.GetObject("AxSonicClickUltra7.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra7.Size = New System.Drawing.Size(72, 32)
		Me.AxSonicClickUltra7.TabIndex = 11
		'
		'AxSonicClickUltra8
		'
		Me.AxSonicClickUltra8.Enabled = True
		Me.AxSonicClickUltra8.Location = New System.Drawing.Point(96, 280)
		Me.AxSonicClickUltra8.Name = "AxSonicClickUltra8"
		Me.AxSonicClickUltra8.OcxState = CType(resources.GetObject("AxSonicClickUltra8.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra8.Size = New System.Drawing.Size(72, 32)
		Me.AxSonicClickUltra8.TabIndex = 13
		'
		'AxSonicClickUltra9
		'
		Me.AxSonicClickUltra9.Enabled = True
		Me.AxSonicClickUltra9.Location = New System.Drawing.Point(176, 280)
		Me.AxSonicClickUltra9.Name = "AxSonicClickUltra9"
		Me.AxSonicClickUltra9.OcxState = CType(resources.GetObject("AxSonicClickUltra9.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra9.Size = New System.Drawing.Size(72, 32)
		Me.AxSonicClickUltra9.TabIndex = 14
		'
		'AxSonicClickUltra10
		'
		Me.AxSonicClickUltra10.Enabled = True
		Me.AxSonicClickUltra10.Location = New System.Drawing.Point(256, 280)
		Me.AxSonicClickUltra10.Name = "AxSonicClickUltra10"
		Me.AxSonicClickUltra10.OcxState = CType(resources.GetObject("AxSonicClickUltra10.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra10.Size = New System.Drawing.Size(72, 32)
		Me.AxSonicClickUltra10.TabIndex = 15
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Location = New System.Drawing.Point(16, 320)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(128, 24)
		Me.Label6.TabIndex = 17
		Me.Label6.Text = "Button Texture"
		'
		'AxSonicClickUltra11
		'
		Me.AxSonicClickUltra11.Enabled = True
		Me.AxSonicClickUltra11.Location = New System.Drawing.Point(16, 344)
		Me.AxSonicClickUltra11.Name = "AxSonicClickUltra11"
		Me.AxSonicClickUltra11.OcxState = CType(resources.GetObject("AxSonicClickUltra11.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra11.Size = New System.Drawing.Size(88, 48)
		Me.AxSonicClickUltra11.TabIndex = 16
		'
		'AxSonicClickUltra12
		'
		Me.AxSonicClickUltra12.Enabled = True
		Me.AxSonicClickUltra12.Location = New System.Drawing.Point(112, 344)
		Me.AxSonicClickUltra12.Name = "AxSonicClickUltra12"
		Me.AxSonicClickUltra12.OcxState = CType(resources.GetObject("AxSonicClickUltra12.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra12.Size = New System.Drawing.Size(88, 48)
		Me.AxSonicClickUltra12.TabIndex = 18
		'
		'AxSonicClickUltra13
		'
		Me.AxSonicClickUltra13.Enabled = True
		Me.AxSonicClickUltra13.Location = New System.Drawing.Point(208, 344)
		Me.AxSonicClickUltra13.Name = "AxSonicClickUltra13"
		Me.AxSonicClickUltra13.OcxState = CType(resources.GetObject("AxSonicClickUltra13.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra13.Size = New System.Drawing.Size(88, 48)
		Me.AxSonicClickUltra13.TabIndex = 19
		'
		'AxSonicClickUltra14
		'
		Me.AxSonicClickUltra14.Enabled = True
		Me.AxSonicClickUltra14.Location = New System.Drawing.Point(304, 344)
		Me.AxSonicClickUltra14.Name = "AxSonicClickUltra14"
		Me.AxSonicClickUltra14.OcxState = CType(resources.GetObject("AxSonicClickUltra14.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra14.Size = New System.Drawing.Size(88, 48)
		Me.AxSonicClickUltra14.TabIndex = 20
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(16, 400)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(128, 24)
		Me.Label7.TabIndex = 22
		Me.Label7.Text = "Button Icon"
		'
		'AxSonicClickUltra15
		'
		Me.AxSonicClickUltra15.Enabled = True
		Me.AxSonicClickUltra15.Location = New System.Drawing.Point(16, 424)
		Me.AxSonicClickUltra15.Name = "AxSonicClickUltra15"
		Me.AxSonicClickUltra15.OcxState = CType(resources.GetObject("AxSonicClickUltra15.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra15.Size = New System.Drawing.Size(120, 64)
		Me.AxSonicClickUltra15.TabIndex = 21
		'
		'AxSonicClickUltra16
		'
		Me.AxSonicClickUltra16.Enabled = True
		Me.AxSonicClickUltra16.Location = New System.Drawing.Point(144, 424)
		Me.AxSonicClickUltra16.Name = "AxSonicClickUltra16"
		Me.AxSonicClickUltra16.OcxState = CType(resources.GetObject("AxSonicClickUltra16.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra16.Size = New System.Drawing.Size(48, 64)
		Me.AxSonicClickUltra16.TabIndex = 23
		'
		'AxSonicClickUltra17
		'
		Me.AxSonicClickUltra17.Enabled = True
		Me.AxSonicClickUltra17.Location = New System.Drawing.Point(200, 424)
		Me.AxSonicClickUltra17.Name = "AxSonicClickUltra17"
		Me.AxSonicClickUltra17.OcxState = CType(resources.GetObject("AxSonicClickUltra17.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra17.Size = New System.Drawing.Size(120, 64)
		Me.AxSonicClickUltra17.TabIndex = 24
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(568, 8)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(176, 24)
		Me.Label8.TabIndex = 28
		Me.Label8.Text = "Unicode Caption && ToolTip"
		'
		'AxSonicClickUltra18
		'
		Me.AxSonicClickUltra18.Enabled = True
		Me.AxSonicClickUltra18.Location = New System.Drawing.Point(568, 32)
		Me.AxSonicClickUltra18.Name = "AxSonicClickUltra18"
		Me.AxSonicClickUltra18.OcxState = CType(resources.GetObject("AxSonicClickUltra18.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra18.Size = New System.Drawing.Size(160, 72)
		Me.AxSonicClickUltra18.TabIndex = 27
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(424, 8)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(128, 24)
		Me.Label9.TabIndex = 26
		Me.Label9.Text = "Access Key"
		'
		'scAccessKey
		'
		Me.scAccessKey.Enabled = True
		Me.scAccessKey.Location = New System.Drawing.Point(424, 32)
		Me.scAccessKey.Name = "scAccessKey"
		Me.scAccessKey.OcxState = CType(resources.GetObject("scAccessKey.OcxState"), System.Windows.Forms.AxHost.State)
		Me.scAccessKey.Size = New System.Drawing.Size(120, 72)
		Me.scAccessKey.TabIndex = 25
		'
		'AxSonicClickUltra20
		'
		Me.AxSonicClickUltra20.Enabled = True
		Me.AxSonicClickUltra20.Location = New System.Drawing.Point(424, 112)
		Me.AxSonicClickUltra20.Name = "AxSonicClickUltra20"
		Me.AxSonicClickUltra20.OcxState = CType(resources.GetObject("AxSonicClickUltra20.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra20.Size = New System.Drawing.Size(256, 96)
		Me.AxSonicClickUltra20.TabIndex = 29
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.Location = New System.Drawing.Point(424, 224)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(248, 24)
		Me.Label10.TabIndex = 31
		Me.Label10.Text = "Split Button And Arrow"
		'
		'scSplitButton
		'
		Me.scSplitButton.Enabled = True
		Me.scSplitButton.Location = New System.Drawing.Point(424, 248)
		Me.scSplitButton.Name = "scSplitButton"
		Me.scSplitButton.OcxState = CType(resources.GetObject("scSplitButton.OcxState"), System.Windows.Forms.AxHost.State)
		Me.scSplitButton.Size = New System.Drawing.Size(120, 48)
		Me.scSplitButton.TabIndex = 30
		'
		'gpMenu
		'
		Me.gpMenu.Controls.Add(Me.mnuItem4)
		Me.gpMenu.Controls.Add(Me.mnuItem3)
		Me.gpMenu.Controls.Add(Me.mnuItem2)
		Me.gpMenu.Controls.Add(Me.mnuItem1)
		Me.gpMenu.Location = New System.Drawing.Point(632, 216)
		Me.gpMenu.Name = "gpMenu"
		Me.gpMenu.Size = New System.Drawing.Size(120, 128)
		Me.gpMenu.TabIndex = 34
		Me.gpMenu.TabStop = False
		Me.gpMenu.Text = "GroupBox1"
		Me.gpMenu.Visible = False
		'
		'mnuItem4
		'
		Me.mnuItem4.ContainingControl = Me
		Me.mnuItem4.Enabled = True
		Me.mnuItem4.Location = New System.Drawing.Point(0, 96)
		Me.mnuItem4.Name = "mnuItem4"
		Me.mnuItem4.OcxState = CType(resources.GetObject("mnuItem4.OcxState"), System.Windows.Forms.AxHost.State)
		Me.mnuItem4.Size = New System.Drawing.Size(120, 32)
		Me.mnuItem4.TabIndex = 37
		'
		'mnuItem3
		'
		Me.mnuItem3.ContainingControl = Me
		Me.mnuItem3.Enabled = True
		Me.mnuItem3.Location = New System.Drawing.Point(0, 64)
		Me.mnuItem3.Name = "mnuItem3"
		Me.mnuItem3.OcxState = CType(resources.GetObject("mnuItem3.OcxState"), System.Windows.Forms.AxHost.State)
		Me.mnuItem3.Size = New System.Drawing.Size(120, 32)
		Me.mnuItem3.TabIndex = 36
		'
		'mnuItem2
		'
		Me.mnuItem2.ContainingControl = Me
		Me.mnuItem2.Enabled = True
		Me.mnuItem2.Location = New System.Drawing.Point(0, 32)
		Me.mnuItem2.Name = "mnuItem2"
		Me.mnuItem2.OcxState = CType(resources.GetObject("mnuItem2.OcxState"), System.Windows.Forms.AxHost.State)
		Me.mnuItem2.Size = New System.Drawing.Size(120, 32)
		Me.mnuItem2.TabIndex = 35
		'
		'mnuItem1
		'
		Me.mnuItem1.ContainingControl = Me
		Me.mnuItem1.Enabled = True
		Me.mnuItem1.Location = New System.Drawing.Point(0, 0)
		Me.mnuItem1.Name = "mnuItem1"
		Me.mnuItem1.OcxState = CType(resources.GetObject("mnuItem1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.mnuItem1.Size = New System.Drawing.Size(120, 32)
		Me.mnuItem1.TabIndex = 34
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.Location = New System.Drawing.Point(424, 320)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(128, 24)
		Me.Label11.TabIndex = 36
		Me.Label11.Text = "Button Focus"
		'
		'AxSonicClickUltra26
		'
		Me.AxSonicClickUltra26.Enabled = True
		Me.AxSonicClickUltra26.Location = New System.Drawing.Point(424, 344)
		Me.AxSonicClickUltra26.Name = "AxSonicClickUltra26"
		Me.AxSonicClickUltra26.OcxState = CType(resources.GetObject("AxSonicClickUltra26.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra26.Size = New System.Drawing.Size(120, 72)
		Me.AxSonicClickUltra26.TabIndex = 35
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.Location = New System.Drawing.Point(560, 320)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(128, 24)
		Me.Label12.TabIndex = 38
		Me.Label12.Text = "Sound Effects"
		'
		'AxSonicClickUltra27
		'
		Me.AxSonicClickUltra27.Enabled = True
		Me.AxSonicClickUltra27.Location = New System.Drawing.Point(560, 344)
		Me.AxSonicClickUltra27.Name = "AxSonicClickUltra27"
		Me.AxSonicClickUltra27.OcxState = CType(resources.GetObject("AxSonicClickUltra27.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxSonicClickUltra27.Size = New System.Drawing.Size(120, 72)
		Me.AxSonicClickUltra27.TabIndex = 37
		'
		'tmrCustomPos
		'
		Me.tmrCustomPos.Enabled = True
		Me.tmrCustomPos.Interval = 1000
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(765, 500)
		Me.Controls.Add(Me.AxSonicClickUltra4)
		Me.Controls.Add(Me.gpMenu)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.AxSonicClickUltra27)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.AxSonicClickUltra26)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.scSplitButton)
		Me.Controls.Add(Me.AxSonicClickUltra20)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.AxSonicClickUltra18)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.scAccessKey)
		Me.Controls.Add(Me.AxSonicClickUltra17)
		Me.Controls.Add(Me.AxSonicClickUltra16)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.AxSonicClickUltra15)
		Me.Controls.Add(Me.AxSonicClickUltra14)
		Me.Controls.Add(Me.AxSonicClickUltra13)
		Me.Controls.Add(Me.AxSonicClickUltra12)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.AxSonicClickUltra11)
		Me.Controls.Add(Me.AxSonicClickUltra10)
		Me.Controls.Add(Me.AxSonicClickUltra9)
		Me.Controls.Add(Me.AxSonicClickUltra8)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.AxSonicClickUltra7)
		Me.Controls.Add(Me.AxSonicClickUltra6)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.AxSonicClickUltra5)
		Me.Controls.Add(Me.AxSonicClickUltra3)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.AxSonicClickUltra2)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.AxSonicClickUltra1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.scButton)
		Me.Name = "Form1"
		Me.Text = "Sonic Click Ultra - Sample : Features 1"
		CType(Me.scButton, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.scAccessKey, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.scSplitButton, System.ComponentModel.ISupportInitialize).EndInit()
		Me.gpMenu.ResumeLayout(False)
		CType(Me.mnuItem4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.mnuItem3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.mnuItem2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.mnuItem1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxSonicClickUltra27, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
