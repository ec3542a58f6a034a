<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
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

    Friend WithEvents AxSonicClickUltra1 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AxSonicClickUltra2 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra3 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra4 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra5 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra6 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra7 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra8 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra9 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra10 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra11 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra12 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra13 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra14 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra15 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra16 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra28 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra17 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra18 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra19 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra20 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra21 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AxSonicClickUltra22 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra23 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra24 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra25 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra26 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra27 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra29 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra30 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra31 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra32 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra33 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AxSonicClickUltra37 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra38 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents AxSonicClickUltra41 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents AxSonicClickUltra42 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra43 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents AxSonicClickUltra44 As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents tmrSymbol As System.Windows.Forms.Timer
    Friend WithEvents scNo As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents scUp As AxSonicClickUltraButton.AxSonicClickUltra
    Friend WithEvents scDown As AxSonicClickUltraButton.AxSonicClickUltra

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.AxSonicClickUltra1 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.Label1 = New System.Windows.Forms.Label
        Me.AxSonicClickUltra2 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra3 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra4 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra5 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra6 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra7 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra8 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra9 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra10 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra11 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra12 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra13 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra14 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra15 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra16 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra17 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra18 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra19 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra20 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra21 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.Label2 = New System.Windows.Forms.Label
        Me.AxSonicClickUltra22 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra23 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra24 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra25 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra26 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra27 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra28 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra29 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra30 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra31 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra32 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra33 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.Label3 = New System.Windows.Forms.Label
        Me.scNo = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.scUp = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.scDown = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.Label4 = New System.Windows.Forms.Label
        Me.AxSonicClickUltra37 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra38 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.Label9 = New System.Windows.Forms.Label
        Me.AxSonicClickUltra41 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.Label10 = New System.Windows.Forms.Label
        Me.AxSonicClickUltra42 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra43 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.AxSonicClickUltra44 = New AxSonicClickUltraButton.AxSonicClickUltra
        Me.tmrSymbol = New System.Windows.Forms.Timer(Me.components)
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
        CType(Me.AxSonicClickUltra19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickUltra44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxSonicClickUltra1
        '
        Me.AxSonicClickUltra1.Enabled = True
        Me.AxSonicClickUltra1.Location = New System.Drawing.Point(8, 32)
        Me.AxSonicClickUltra1.Name = "AxSonicClickUltra1"
        Me.AxSonicClickUltra1.OcxState = CType(resources.GetObject("AxSonicClickUltra1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra1.Size = New System.Drawing.Size(104, 48)
        Me.AxSonicClickUltra1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Button Modes"
        '
        'AxSonicClickUltra2
        '
        Me.AxSonicClickUltra2.Enabled = True
        Me.AxSonicClickUltra2.Location = New System.Drawing.Point(136, 32)
        Me.AxSonicClickUltra2.Name = "AxSonicClickUltra2"
        Me.AxSonicClickUltra2.OcxState = CType(resources.GetObject("AxSonicClickUltra2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra2.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra2.TabIndex = 3
        '
        'AxSonicClickUltra3
        '
        Me.AxSonicClickUltra3.Enabled = True
        Me.AxSonicClickUltra3.Location = New System.Drawing.Point(160, 32)
        Me.AxSonicClickUltra3.Name = "AxSonicClickUltra3"
        Me.AxSonicClickUltra3.OcxState = CType(resources.GetObject("AxSonicClickUltra3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra3.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra3.TabIndex = 4
        '
        'AxSonicClickUltra4
        '
        Me.AxSonicClickUltra4.Enabled = True
        Me.AxSonicClickUltra4.Location = New System.Drawing.Point(184, 32)
        Me.AxSonicClickUltra4.Name = "AxSonicClickUltra4"
        Me.AxSonicClickUltra4.OcxState = CType(resources.GetObject("AxSonicClickUltra4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra4.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra4.TabIndex = 5
        '
        'AxSonicClickUltra5
        '
        Me.AxSonicClickUltra5.Enabled = True
        Me.AxSonicClickUltra5.Location = New System.Drawing.Point(208, 32)
        Me.AxSonicClickUltra5.Name = "AxSonicClickUltra5"
        Me.AxSonicClickUltra5.OcxState = CType(resources.GetObject("AxSonicClickUltra5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra5.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra5.TabIndex = 6
        '
        'AxSonicClickUltra6
        '
        Me.AxSonicClickUltra6.Enabled = True
        Me.AxSonicClickUltra6.Location = New System.Drawing.Point(208, 64)
        Me.AxSonicClickUltra6.Name = "AxSonicClickUltra6"
        Me.AxSonicClickUltra6.OcxState = CType(resources.GetObject("AxSonicClickUltra6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra6.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra6.TabIndex = 10
        '
        'AxSonicClickUltra7
        '
        Me.AxSonicClickUltra7.Enabled = True
        Me.AxSonicClickUltra7.Location = New System.Drawing.Point(184, 64)
        Me.AxSonicClickUltra7.Name = "AxSonicClickUltra7"
        Me.AxSonicClickUltra7.OcxState = CType(resources.GetObject("AxSonicClickUltra7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra7.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra7.TabIndex = 9
        '
        'AxSonicClickUltra8
        '
        Me.AxSonicClickUltra8.Enabled = True
        Me.AxSonicClickUltra8.Location = New System.Drawing.Point(160, 64)
        Me.AxSonicClickUltra8.Name = "AxSonicClickUltra8"
        Me.AxSonicClickUltra8.OcxState = CType(resources.GetObject("AxSonicClickUltra8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra8.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra8.TabIndex = 8
        '
        'AxSonicClickUltra9
        '
        Me.AxSonicClickUltra9.Enabled = True
        Me.AxSonicClickUltra9.Location = New System.Drawing.Point(136, 64)
        Me.AxSonicClickUltra9.Name = "AxSonicClickUltra9"
        Me.AxSonicClickUltra9.OcxState = CType(resources.GetObject("AxSonicClickUltra9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra9.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra9.TabIndex = 7
        '
        'AxSonicClickUltra10
        '
        Me.AxSonicClickUltra10.Enabled = True
        Me.AxSonicClickUltra10.Location = New System.Drawing.Point(312, 32)
        Me.AxSonicClickUltra10.Name = "AxSonicClickUltra10"
        Me.AxSonicClickUltra10.OcxState = CType(resources.GetObject("AxSonicClickUltra10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra10.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra10.TabIndex = 14
        '
        'AxSonicClickUltra11
        '
        Me.AxSonicClickUltra11.Enabled = True
        Me.AxSonicClickUltra11.Location = New System.Drawing.Point(288, 32)
        Me.AxSonicClickUltra11.Name = "AxSonicClickUltra11"
        Me.AxSonicClickUltra11.OcxState = CType(resources.GetObject("AxSonicClickUltra11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra11.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra11.TabIndex = 13
        '
        'AxSonicClickUltra12
        '
        Me.AxSonicClickUltra12.Enabled = True
        Me.AxSonicClickUltra12.Location = New System.Drawing.Point(264, 32)
        Me.AxSonicClickUltra12.Name = "AxSonicClickUltra12"
        Me.AxSonicClickUltra12.OcxState = CType(resources.GetObject("AxSonicClickUltra12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra12.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra12.TabIndex = 12
        '
        'AxSonicClickUltra13
        '
        Me.AxSonicClickUltra13.Enabled = True
        Me.AxSonicClickUltra13.Location = New System.Drawing.Point(240, 32)
        Me.AxSonicClickUltra13.Name = "AxSonicClickUltra13"
        Me.AxSonicClickUltra13.OcxState = CType(resources.GetObject("AxSonicClickUltra13.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra13.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra13.TabIndex = 11
        '
        'AxSonicClickUltra14
        '
        Me.AxSonicClickUltra14.Enabled = True
        Me.AxSonicClickUltra14.Location = New System.Drawing.Point(312, 56)
        Me.AxSonicClickUltra14.Name = "AxSonicClickUltra14"
        Me.AxSonicClickUltra14.OcxState = CType(resources.GetObject("AxSonicClickUltra14.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra14.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra14.TabIndex = 18
        '
        'AxSonicClickUltra15
        '
        Me.AxSonicClickUltra15.Enabled = True
        Me.AxSonicClickUltra15.Location = New System.Drawing.Point(288, 56)
        Me.AxSonicClickUltra15.Name = "AxSonicClickUltra15"
        Me.AxSonicClickUltra15.OcxState = CType(resources.GetObject("AxSonicClickUltra15.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra15.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra15.TabIndex = 17
        '
        'AxSonicClickUltra16
        '
        Me.AxSonicClickUltra16.Enabled = True
        Me.AxSonicClickUltra16.Location = New System.Drawing.Point(264, 56)
        Me.AxSonicClickUltra16.Name = "AxSonicClickUltra16"
        Me.AxSonicClickUltra16.OcxState = CType(resources.GetObject("AxSonicClickUltra16.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra16.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra16.TabIndex = 16
        '
        'AxSonicClickUltra17
        '
        Me.AxSonicClickUltra17.Enabled = True
        Me.AxSonicClickUltra17.Location = New System.Drawing.Point(240, 56)
        Me.AxSonicClickUltra17.Name = "AxSonicClickUltra17"
        Me.AxSonicClickUltra17.OcxState = CType(resources.GetObject("AxSonicClickUltra17.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra17.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra17.TabIndex = 15
        '
        'AxSonicClickUltra18
        '
        Me.AxSonicClickUltra18.Enabled = True
        Me.AxSonicClickUltra18.Location = New System.Drawing.Point(312, 80)
        Me.AxSonicClickUltra18.Name = "AxSonicClickUltra18"
        Me.AxSonicClickUltra18.OcxState = CType(resources.GetObject("AxSonicClickUltra18.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra18.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra18.TabIndex = 22
        '
        'AxSonicClickUltra19
        '
        Me.AxSonicClickUltra19.Enabled = True
        Me.AxSonicClickUltra19.Location = New System.Drawing.Point(288, 80)
        Me.AxSonicClickUltra19.Name = "AxSonicClickUltra19"
        Me.AxSonicClickUltra19.OcxState = CType(resources.GetObject("AxSonicClickUltra19.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra19.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra19.TabIndex = 21
        '
        'AxSonicClickUltra20
        '
        Me.AxSonicClickUltra20.Enabled = True
        Me.AxSonicClickUltra20.Location = New System.Drawing.Point(264, 80)
        Me.AxSonicClickUltra20.Name = "AxSonicClickUltra20"
        Me.AxSonicClickUltra20.OcxState = CType(resources.GetObject("AxSonicClickUltra20.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra20.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra20.TabIndex = 20
        '
        'AxSonicClickUltra21
        '
        Me.AxSonicClickUltra21.Enabled = True
        Me.AxSonicClickUltra21.Location = New System.Drawing.Point(240, 80)
        Me.AxSonicClickUltra21.Name = "AxSonicClickUltra21"
        Me.AxSonicClickUltra21.OcxState = CType(resources.GetObject("AxSonicClickUltra21.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra21.Size = New System.Drawing.Size(17, 17)
        Me.AxSonicClickUltra21.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(384, 24)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Please select 10 of your Favorite Food Items in descending order?"
        '
        'AxSonicClickUltra22
        '
        Me.AxSonicClickUltra22.Enabled = True
        Me.AxSonicClickUltra22.Location = New System.Drawing.Point(8, 136)
        Me.AxSonicClickUltra22.Name = "AxSonicClickUltra22"
        Me.AxSonicClickUltra22.OcxState = CType(resources.GetObject("AxSonicClickUltra22.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra22.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra22.TabIndex = 23
        '
        'AxSonicClickUltra23
        '
        Me.AxSonicClickUltra23.Enabled = True
        Me.AxSonicClickUltra23.Location = New System.Drawing.Point(8, 168)
        Me.AxSonicClickUltra23.Name = "AxSonicClickUltra23"
        Me.AxSonicClickUltra23.OcxState = CType(resources.GetObject("AxSonicClickUltra23.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra23.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra23.TabIndex = 25
        '
        'AxSonicClickUltra24
        '
        Me.AxSonicClickUltra24.Enabled = True
        Me.AxSonicClickUltra24.Location = New System.Drawing.Point(8, 200)
        Me.AxSonicClickUltra24.Name = "AxSonicClickUltra24"
        Me.AxSonicClickUltra24.OcxState = CType(resources.GetObject("AxSonicClickUltra24.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra24.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra24.TabIndex = 26
        '
        'AxSonicClickUltra25
        '
        Me.AxSonicClickUltra25.Enabled = True
        Me.AxSonicClickUltra25.Location = New System.Drawing.Point(8, 232)
        Me.AxSonicClickUltra25.Name = "AxSonicClickUltra25"
        Me.AxSonicClickUltra25.OcxState = CType(resources.GetObject("AxSonicClickUltra25.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra25.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra25.TabIndex = 27
        '
        'AxSonicClickUltra26
        '
        Me.AxSonicClickUltra26.Enabled = True
        Me.AxSonicClickUltra26.Location = New System.Drawing.Point(120, 232)
        Me.AxSonicClickUltra26.Name = "AxSonicClickUltra26"
        Me.AxSonicClickUltra26.OcxState = CType(resources.GetObject("AxSonicClickUltra26.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra26.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra26.TabIndex = 31
        '
        'AxSonicClickUltra27
        '
        Me.AxSonicClickUltra27.Enabled = True
        Me.AxSonicClickUltra27.Location = New System.Drawing.Point(120, 200)
        Me.AxSonicClickUltra27.Name = "AxSonicClickUltra27"
        Me.AxSonicClickUltra27.OcxState = CType(resources.GetObject("AxSonicClickUltra27.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra27.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra27.TabIndex = 30
        '
        'AxSonicClickUltra28
        '
        Me.AxSonicClickUltra28.Enabled = True
        Me.AxSonicClickUltra28.Location = New System.Drawing.Point(120, 168)
        Me.AxSonicClickUltra28.Name = "AxSonicClickUltra28"
        Me.AxSonicClickUltra28.OcxState = CType(resources.GetObject("AxSonicClickUltra28.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra28.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra28.TabIndex = 29
        '
        'AxSonicClickUltra29
        '
        Me.AxSonicClickUltra29.Enabled = True
        Me.AxSonicClickUltra29.Location = New System.Drawing.Point(120, 136)
        Me.AxSonicClickUltra29.Name = "AxSonicClickUltra29"
        Me.AxSonicClickUltra29.OcxState = CType(resources.GetObject("AxSonicClickUltra29.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra29.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra29.TabIndex = 28
        '
        'AxSonicClickUltra30
        '
        Me.AxSonicClickUltra30.Enabled = True
        Me.AxSonicClickUltra30.Location = New System.Drawing.Point(232, 232)
        Me.AxSonicClickUltra30.Name = "AxSonicClickUltra30"
        Me.AxSonicClickUltra30.OcxState = CType(resources.GetObject("AxSonicClickUltra30.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra30.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra30.TabIndex = 35
        '
        'AxSonicClickUltra31
        '
        Me.AxSonicClickUltra31.Enabled = True
        Me.AxSonicClickUltra31.Location = New System.Drawing.Point(232, 200)
        Me.AxSonicClickUltra31.Name = "AxSonicClickUltra31"
        Me.AxSonicClickUltra31.OcxState = CType(resources.GetObject("AxSonicClickUltra31.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra31.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra31.TabIndex = 34
        '
        'AxSonicClickUltra32
        '
        Me.AxSonicClickUltra32.Enabled = True
        Me.AxSonicClickUltra32.Location = New System.Drawing.Point(232, 168)
        Me.AxSonicClickUltra32.Name = "AxSonicClickUltra32"
        Me.AxSonicClickUltra32.OcxState = CType(resources.GetObject("AxSonicClickUltra32.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra32.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra32.TabIndex = 33
        '
        'AxSonicClickUltra33
        '
        Me.AxSonicClickUltra33.Enabled = True
        Me.AxSonicClickUltra33.Location = New System.Drawing.Point(232, 136)
        Me.AxSonicClickUltra33.Name = "AxSonicClickUltra33"
        Me.AxSonicClickUltra33.OcxState = CType(resources.GetObject("AxSonicClickUltra33.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra33.Size = New System.Drawing.Size(101, 29)
        Me.AxSonicClickUltra33.TabIndex = 32
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 280)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Repeat Mode"
        '
        'scNo
        '
        Me.scNo.Enabled = True
        Me.scNo.Location = New System.Drawing.Point(8, 304)
        Me.scNo.Name = "scNo"
        Me.scNo.OcxState = CType(resources.GetObject("scNo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scNo.Size = New System.Drawing.Size(48, 32)
        Me.scNo.TabIndex = 36
        '
        'scUp
        '
        Me.scUp.Enabled = True
        Me.scUp.Location = New System.Drawing.Point(56, 304)
        Me.scUp.Name = "scUp"
        Me.scUp.OcxState = CType(resources.GetObject("scUp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scUp.Size = New System.Drawing.Size(24, 16)
        Me.scUp.TabIndex = 38
        '
        'scDown
        '
        Me.scDown.Enabled = True
        Me.scDown.Location = New System.Drawing.Point(56, 320)
        Me.scDown.Name = "scDown"
        Me.scDown.OcxState = CType(resources.GetObject("scDown.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scDown.Size = New System.Drawing.Size(24, 16)
        Me.scDown.TabIndex = 39
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 360)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Mode Symbols"
        '
        'AxSonicClickUltra37
        '
        Me.AxSonicClickUltra37.Enabled = True
        Me.AxSonicClickUltra37.Location = New System.Drawing.Point(8, 384)
        Me.AxSonicClickUltra37.Name = "AxSonicClickUltra37"
        Me.AxSonicClickUltra37.OcxState = CType(resources.GetObject("AxSonicClickUltra37.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra37.Size = New System.Drawing.Size(120, 63)
        Me.AxSonicClickUltra37.TabIndex = 40
        '
        'AxSonicClickUltra38
        '
        Me.AxSonicClickUltra38.Enabled = True
        Me.AxSonicClickUltra38.Location = New System.Drawing.Point(136, 384)
        Me.AxSonicClickUltra38.Name = "AxSonicClickUltra38"
        Me.AxSonicClickUltra38.OcxState = CType(resources.GetObject("AxSonicClickUltra38.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra38.Size = New System.Drawing.Size(120, 63)
        Me.AxSonicClickUltra38.TabIndex = 42
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(448, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 24)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Mouse Wheel Events"
        '
        'AxSonicClickUltra41
        '
        Me.AxSonicClickUltra41.Enabled = True
        Me.AxSonicClickUltra41.Location = New System.Drawing.Point(448, 32)
        Me.AxSonicClickUltra41.Name = "AxSonicClickUltra41"
        Me.AxSonicClickUltra41.OcxState = CType(resources.GetObject("AxSonicClickUltra41.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra41.Size = New System.Drawing.Size(184, 80)
        Me.AxSonicClickUltra41.TabIndex = 49
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(448, 128)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(272, 24)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Button Draw Events And Z-Properties"
        '
        'AxSonicClickUltra42
        '
        Me.AxSonicClickUltra42.Enabled = True
        Me.AxSonicClickUltra42.Location = New System.Drawing.Point(448, 152)
        Me.AxSonicClickUltra42.Name = "AxSonicClickUltra42"
        Me.AxSonicClickUltra42.OcxState = CType(resources.GetObject("AxSonicClickUltra42.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra42.Size = New System.Drawing.Size(184, 104)
        Me.AxSonicClickUltra42.TabIndex = 51
        '
        'AxSonicClickUltra43
        '
        Me.AxSonicClickUltra43.Enabled = True
        Me.AxSonicClickUltra43.Location = New System.Drawing.Point(448, 264)
        Me.AxSonicClickUltra43.Name = "AxSonicClickUltra43"
        Me.AxSonicClickUltra43.OcxState = CType(resources.GetObject("AxSonicClickUltra43.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra43.Size = New System.Drawing.Size(184, 104)
        Me.AxSonicClickUltra43.TabIndex = 53
        '
        'AxSonicClickUltra44
        '
        Me.AxSonicClickUltra44.Enabled = True
        Me.AxSonicClickUltra44.Location = New System.Drawing.Point(448, 376)
        Me.AxSonicClickUltra44.Name = "AxSonicClickUltra44"
        Me.AxSonicClickUltra44.OcxState = CType(resources.GetObject("AxSonicClickUltra44.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickUltra44.Size = New System.Drawing.Size(184, 104)
        Me.AxSonicClickUltra44.TabIndex = 54
        '
        'tmrSymbol
        '
        Me.tmrSymbol.Enabled = True
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(765, 500)
        Me.Controls.Add(Me.AxSonicClickUltra44)
        Me.Controls.Add(Me.AxSonicClickUltra43)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.AxSonicClickUltra42)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.AxSonicClickUltra41)
        Me.Controls.Add(Me.AxSonicClickUltra38)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AxSonicClickUltra37)
        Me.Controls.Add(Me.scDown)
        Me.Controls.Add(Me.scUp)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.scNo)
        Me.Controls.Add(Me.AxSonicClickUltra30)
        Me.Controls.Add(Me.AxSonicClickUltra31)
        Me.Controls.Add(Me.AxSonicClickUltra32)
        Me.Controls.Add(Me.AxSonicClickUltra33)
        Me.Controls.Add(Me.AxSonicClickUltra26)
        Me.Controls.Add(Me.AxSonicClickUltra27)
        Me.Controls.Add(Me.AxSonicClickUltra28)
        Me.Controls.Add(Me.AxSonicClickUltra29)
        Me.Controls.Add(Me.AxSonicClickUltra25)
        Me.Controls.Add(Me.AxSonicClickUltra24)
        Me.Controls.Add(Me.AxSonicClickUltra23)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AxSonicClickUltra22)
        Me.Controls.Add(Me.AxSonicClickUltra18)
        Me.Controls.Add(Me.AxSonicClickUltra19)
        Me.Controls.Add(Me.AxSonicClickUltra20)
        Me.Controls.Add(Me.AxSonicClickUltra21)
        Me.Controls.Add(Me.AxSonicClickUltra14)
        Me.Controls.Add(Me.AxSonicClickUltra15)
        Me.Controls.Add(Me.AxSonicClickUltra16)
        Me.Controls.Add(Me.AxSonicClickUltra17)
        Me.Controls.Add(Me.AxSonicClickUltra10)
        Me.Controls.Add(Me.AxSonicClickUltra11)
        Me.Controls.Add(Me.AxSonicClickUltra12)
        Me.Controls.Add(Me.AxSonicClickUltra13)
        Me.Controls.Add(Me.AxSonicClickUltra6)
        Me.Controls.Add(Me.AxSonicClickUltra7)
        Me.Controls.Add(Me.AxSonicClickUltra8)
        Me.Controls.Add(Me.AxSonicClickUltra9)
        Me.Controls.Add(Me.AxSonicClickUltra5)
        Me.Controls.Add(Me.AxSonicClickUltra4)
        Me.Controls.Add(Me.AxSonicClickUltra3)
        Me.Controls.Add(Me.AxSonicClickUltra2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AxSonicClickUltra1)
        Me.Name = "Form1"
        Me.Text = "Sonic Click Ultra - Sample : Features 2"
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
        CType(Me.AxSonicClickUltra19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickUltra44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
