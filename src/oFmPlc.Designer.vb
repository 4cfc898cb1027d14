Option Strict Off
Option Explicit On
Partial Class oFmPlc
#Region "Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(oFmPlc))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me._Label3_9 = New System.Windows.Forms.Label
        Me._oLbHyd_1 = New System.Windows.Forms.Label
        Me._Label3_8 = New System.Windows.Forms.Label
        Me.oLbShrSpdRef = New System.Windows.Forms.Label
        Me._Label3_7 = New System.Windows.Forms.Label
        Me.oLbTabSpdRef = New System.Windows.Forms.Label
        Me._oLbHyd_2 = New System.Windows.Forms.Label
        Me._oLbHyd_3 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me._oLbPc_4 = New System.Windows.Forms.Label
        Me._oLbPc_3 = New System.Windows.Forms.Label
        Me._oLbPc_2 = New System.Windows.Forms.Label
        Me.oLbTabSpd = New System.Windows.Forms.Label
        Me._Label3_6 = New System.Windows.Forms.Label
        Me.oLbShrSpd = New System.Windows.Forms.Label
        Me._Label3_5 = New System.Windows.Forms.Label
        Me.oLbShrAng = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._oLbPc_1 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me._Label3_2 = New System.Windows.Forms.Label
        Me.oLbTar = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me.oLbStp = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me.oLbCut = New System.Windows.Forms.Label
        Me.oTxFolder = New System.Windows.Forms.TextBox
        Me.oPbApply = New System.Windows.Forms.Button
        Me.oTm = New System.Windows.Forms.Timer(Me.components)
        Me._Label1_1 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.oLbHyd = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.oLbPc = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oLbHyd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oLbPc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me._Label3_9)
        Me.Frame3.Controls.Add(Me._oLbHyd_1)
        Me.Frame3.Controls.Add(Me._Label3_8)
        Me.Frame3.Controls.Add(Me.oLbShrSpdRef)
        Me.Frame3.Controls.Add(Me._Label3_7)
        Me.Frame3.Controls.Add(Me.oLbTabSpdRef)
        Me.Frame3.Controls.Add(Me._oLbHyd_2)
        Me.Frame3.Controls.Add(Me._oLbHyd_3)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(256, 162)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(177, 109)
        Me.Frame3.TabIndex = 22
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Output Commands"
        '
        '_Label3_9
        '
        Me._Label3_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
        Me._Label3_9.Location = New System.Drawing.Point(80, 81)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.Size = New System.Drawing.Size(89, 19)
        Me._Label3_9.TabIndex = 30
        Me._Label3_9.Text = "Hydraulic Valves"
        '
        '_oLbHyd_1
        '
        Me._oLbHyd_1.BackColor = System.Drawing.SystemColors.Control
        Me._oLbHyd_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._oLbHyd_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._oLbHyd_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._oLbHyd_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbHyd.SetIndex(Me._oLbHyd_1, CType(1, Short))
        Me._oLbHyd_1.Location = New System.Drawing.Point(8, 81)
        Me._oLbHyd_1.Name = "_oLbHyd_1"
        Me._oLbHyd_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._oLbHyd_1.Size = New System.Drawing.Size(17, 19)
        Me._oLbHyd_1.TabIndex = 29
        '
        '_Label3_8
        '
        Me._Label3_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
        Me._Label3_8.Location = New System.Drawing.Point(88, 54)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(81, 19)
        Me._Label3_8.TabIndex = 28
        Me._Label3_8.Text = "Shear Spd Ref"
        '
        'oLbShrSpdRef
        '
        Me.oLbShrSpdRef.BackColor = System.Drawing.SystemColors.Control
        Me.oLbShrSpdRef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oLbShrSpdRef.Cursor = System.Windows.Forms.Cursors.Default
        Me.oLbShrSpdRef.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oLbShrSpdRef.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbShrSpdRef.Location = New System.Drawing.Point(8, 54)
        Me.oLbShrSpdRef.Name = "oLbShrSpdRef"
        Me.oLbShrSpdRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oLbShrSpdRef.Size = New System.Drawing.Size(73, 19)
        Me.oLbShrSpdRef.TabIndex = 27
        '
        '_Label3_7
        '
        Me._Label3_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
        Me._Label3_7.Location = New System.Drawing.Point(88, 27)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_7.Size = New System.Drawing.Size(80, 19)
        Me._Label3_7.TabIndex = 26
        Me._Label3_7.Text = "Table Spd Ref"
        '
        'oLbTabSpdRef
        '
        Me.oLbTabSpdRef.BackColor = System.Drawing.SystemColors.Control
        Me.oLbTabSpdRef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oLbTabSpdRef.Cursor = System.Windows.Forms.Cursors.Default
        Me.oLbTabSpdRef.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oLbTabSpdRef.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbTabSpdRef.Location = New System.Drawing.Point(8, 27)
        Me.oLbTabSpdRef.Name = "oLbTabSpdRef"
        Me.oLbTabSpdRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oLbTabSpdRef.Size = New System.Drawing.Size(73, 19)
        Me.oLbTabSpdRef.TabIndex = 25
        '
        '_oLbHyd_2
        '
        Me._oLbHyd_2.BackColor = System.Drawing.SystemColors.Control
        Me._oLbHyd_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._oLbHyd_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._oLbHyd_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._oLbHyd_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbHyd.SetIndex(Me._oLbHyd_2, CType(2, Short))
        Me._oLbHyd_2.Location = New System.Drawing.Point(32, 81)
        Me._oLbHyd_2.Name = "_oLbHyd_2"
        Me._oLbHyd_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._oLbHyd_2.Size = New System.Drawing.Size(17, 19)
        Me._oLbHyd_2.TabIndex = 24
        '
        '_oLbHyd_3
        '
        Me._oLbHyd_3.BackColor = System.Drawing.SystemColors.Control
        Me._oLbHyd_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._oLbHyd_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._oLbHyd_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._oLbHyd_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbHyd.SetIndex(Me._oLbHyd_3, CType(3, Short))
        Me._oLbHyd_3.Location = New System.Drawing.Point(56, 81)
        Me._oLbHyd_3.Name = "_oLbHyd_3"
        Me._oLbHyd_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._oLbHyd_3.Size = New System.Drawing.Size(17, 19)
        Me._oLbHyd_3.TabIndex = 23
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me._oLbPc_4)
        Me.Frame2.Controls.Add(Me._oLbPc_3)
        Me.Frame2.Controls.Add(Me._oLbPc_2)
        Me.Frame2.Controls.Add(Me.oLbTabSpd)
        Me.Frame2.Controls.Add(Me._Label3_6)
        Me.Frame2.Controls.Add(Me.oLbShrSpd)
        Me.Frame2.Controls.Add(Me._Label3_5)
        Me.Frame2.Controls.Add(Me.oLbShrAng)
        Me.Frame2.Controls.Add(Me._Label3_4)
        Me.Frame2.Controls.Add(Me._oLbPc_1)
        Me.Frame2.Controls.Add(Me._Label3_3)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 135)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(176, 136)
        Me.Frame2.TabIndex = 10
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Machine Feedback"
        '
        '_oLbPc_4
        '
        Me._oLbPc_4.BackColor = System.Drawing.SystemColors.Control
        Me._oLbPc_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._oLbPc_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._oLbPc_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._oLbPc_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbPc.SetIndex(Me._oLbPc_4, CType(4, Short))
        Me._oLbPc_4.Location = New System.Drawing.Point(80, 108)
        Me._oLbPc_4.Name = "_oLbPc_4"
        Me._oLbPc_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._oLbPc_4.Size = New System.Drawing.Size(17, 19)
        Me._oLbPc_4.TabIndex = 21
        '
        '_oLbPc_3
        '
        Me._oLbPc_3.BackColor = System.Drawing.SystemColors.Control
        Me._oLbPc_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._oLbPc_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._oLbPc_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._oLbPc_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbPc.SetIndex(Me._oLbPc_3, CType(3, Short))
        Me._oLbPc_3.Location = New System.Drawing.Point(56, 108)
        Me._oLbPc_3.Name = "_oLbPc_3"
        Me._oLbPc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._oLbPc_3.Size = New System.Drawing.Size(17, 19)
        Me._oLbPc_3.TabIndex = 20
        '
        '_oLbPc_2
        '
        Me._oLbPc_2.BackColor = System.Drawing.SystemColors.Control
        Me._oLbPc_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._oLbPc_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._oLbPc_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._oLbPc_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbPc.SetIndex(Me._oLbPc_2, CType(2, Short))
        Me._oLbPc_2.Location = New System.Drawing.Point(32, 108)
        Me._oLbPc_2.Name = "_oLbPc_2"
        Me._oLbPc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._oLbPc_2.Size = New System.Drawing.Size(17, 19)
        Me._oLbPc_2.TabIndex = 19
        '
        'oLbTabSpd
        '
        Me.oLbTabSpd.BackColor = System.Drawing.SystemColors.Control
        Me.oLbTabSpd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oLbTabSpd.Cursor = System.Windows.Forms.Cursors.Default
        Me.oLbTabSpd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oLbTabSpd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbTabSpd.Location = New System.Drawing.Point(8, 27)
        Me.oLbTabSpd.Name = "oLbTabSpd"
        Me.oLbTabSpd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oLbTabSpd.Size = New System.Drawing.Size(41, 19)
        Me.oLbTabSpd.TabIndex = 18
        '
        '_Label3_6
        '
        Me._Label3_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(56, 27)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(73, 19)
        Me._Label3_6.TabIndex = 17
        Me._Label3_6.Text = "Table Speed"
        '
        'oLbShrSpd
        '
        Me.oLbShrSpd.BackColor = System.Drawing.SystemColors.Control
        Me.oLbShrSpd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oLbShrSpd.Cursor = System.Windows.Forms.Cursors.Default
        Me.oLbShrSpd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oLbShrSpd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbShrSpd.Location = New System.Drawing.Point(8, 54)
        Me.oLbShrSpd.Name = "oLbShrSpd"
        Me.oLbShrSpd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oLbShrSpd.Size = New System.Drawing.Size(41, 19)
        Me.oLbShrSpd.TabIndex = 16
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(56, 54)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(73, 19)
        Me._Label3_5.TabIndex = 15
        Me._Label3_5.Text = "Shear Speed"
        '
        'oLbShrAng
        '
        Me.oLbShrAng.BackColor = System.Drawing.SystemColors.Control
        Me.oLbShrAng.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oLbShrAng.Cursor = System.Windows.Forms.Cursors.Default
        Me.oLbShrAng.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oLbShrAng.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbShrAng.Location = New System.Drawing.Point(8, 81)
        Me.oLbShrAng.Name = "oLbShrAng"
        Me.oLbShrAng.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oLbShrAng.Size = New System.Drawing.Size(41, 19)
        Me.oLbShrAng.TabIndex = 14
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(56, 81)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(73, 19)
        Me._Label3_4.TabIndex = 13
        Me._Label3_4.Text = "Shear Angle"
        '
        '_oLbPc_1
        '
        Me._oLbPc_1.BackColor = System.Drawing.SystemColors.Control
        Me._oLbPc_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._oLbPc_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._oLbPc_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._oLbPc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbPc.SetIndex(Me._oLbPc_1, CType(1, Short))
        Me._oLbPc_1.Location = New System.Drawing.Point(8, 108)
        Me._oLbPc_1.Name = "_oLbPc_1"
        Me._oLbPc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._oLbPc_1.Size = New System.Drawing.Size(17, 19)
        Me._oLbPc_1.TabIndex = 12
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(104, 108)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(56, 19)
        Me._Label3_3.TabIndex = 11
        Me._Label3_3.Text = "Photocells"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me._Label3_2)
        Me.Frame1.Controls.Add(Me.oLbTar)
        Me.Frame1.Controls.Add(Me._Label3_1)
        Me.Frame1.Controls.Add(Me.oLbStp)
        Me.Frame1.Controls.Add(Me._Label3_0)
        Me.Frame1.Controls.Add(Me.oLbCut)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 9)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(176, 109)
        Me.Frame1.TabIndex = 3
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Operator Inputs"
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(56, 81)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(105, 19)
        Me._Label3_2.TabIndex = 9
        Me._Label3_2.Text = "Table Speed Target"
        '
        'oLbTar
        '
        Me.oLbTar.BackColor = System.Drawing.SystemColors.Control
        Me.oLbTar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oLbTar.Cursor = System.Windows.Forms.Cursors.Default
        Me.oLbTar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oLbTar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbTar.Location = New System.Drawing.Point(8, 81)
        Me.oLbTar.Name = "oLbTar"
        Me.oLbTar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oLbTar.Size = New System.Drawing.Size(41, 19)
        Me.oLbTar.TabIndex = 8
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(56, 54)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(41, 19)
        Me._Label3_1.TabIndex = 7
        Me._Label3_1.Text = "E Stop"
        '
        'oLbStp
        '
        Me.oLbStp.BackColor = System.Drawing.SystemColors.Control
        Me.oLbStp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oLbStp.Cursor = System.Windows.Forms.Cursors.Default
        Me.oLbStp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oLbStp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbStp.Location = New System.Drawing.Point(8, 54)
        Me.oLbStp.Name = "oLbStp"
        Me.oLbStp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oLbStp.Size = New System.Drawing.Size(41, 19)
        Me.oLbStp.TabIndex = 6
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(56, 27)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(41, 19)
        Me._Label3_0.TabIndex = 5
        Me._Label3_0.Text = "Cut"
        '
        'oLbCut
        '
        Me.oLbCut.BackColor = System.Drawing.SystemColors.Control
        Me.oLbCut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oLbCut.Cursor = System.Windows.Forms.Cursors.Default
        Me.oLbCut.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oLbCut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oLbCut.Location = New System.Drawing.Point(8, 27)
        Me.oLbCut.Name = "oLbCut"
        Me.oLbCut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oLbCut.Size = New System.Drawing.Size(41, 19)
        Me.oLbCut.TabIndex = 4
        '
        'oTxFolder
        '
        Me.oTxFolder.AcceptsReturn = True
        Me.oTxFolder.AutoSize = False
        Me.oTxFolder.BackColor = System.Drawing.SystemColors.Window
        Me.oTxFolder.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.oTxFolder.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oTxFolder.ForeColor = System.Drawing.SystemColors.WindowText
        Me.oTxFolder.Location = New System.Drawing.Point(272, 17)
        Me.oTxFolder.MaxLength = 0
        Me.oTxFolder.Name = "oTxFolder"
        Me.oTxFolder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oTxFolder.Size = New System.Drawing.Size(161, 24)
        Me.oTxFolder.TabIndex = 1
        Me.oTxFolder.Text = ""
        '
        'oPbApply
        '
        Me.oPbApply.BackColor = System.Drawing.SystemColors.Control
        Me.oPbApply.Cursor = System.Windows.Forms.Cursors.Default
        Me.oPbApply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oPbApply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.oPbApply.Location = New System.Drawing.Point(384, 44)
        Me.oPbApply.Name = "oPbApply"
        Me.oPbApply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.oPbApply.Size = New System.Drawing.Size(49, 19)
        Me.oPbApply.TabIndex = 0
        Me.oPbApply.Text = "Apply"
        '
        'oTm
        '
        Me.oTm.Interval = 33
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(224, 17)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(41, 19)
        Me._Label1_1.TabIndex = 2
        Me._Label1_1.Text = "path"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'oFmPlc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(445, 278)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.oTxFolder)
        Me.Controls.Add(Me.oPbApply)
        Me.Controls.Add(Me._Label1_1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(82, 79)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "oFmPlc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "8 Inch Shear PLC"
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oLbHyd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oLbPc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents _Label3_9 As System.Windows.Forms.Label
    Public WithEvents _oLbHyd_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_8 As System.Windows.Forms.Label
    Public WithEvents oLbShrSpdRef As System.Windows.Forms.Label
    Public WithEvents _Label3_7 As System.Windows.Forms.Label
    Public WithEvents oLbTabSpdRef As System.Windows.Forms.Label
    Public WithEvents _oLbHyd_2 As System.Windows.Forms.Label
    Public WithEvents _oLbHyd_3 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents _oLbPc_4 As System.Windows.Forms.Label
    Public WithEvents _oLbPc_3 As System.Windows.Forms.Label
    Public WithEvents _oLbPc_2 As System.Windows.Forms.Label
    Public WithEvents oLbTabSpd As System.Windows.Forms.Label
    Public WithEvents _Label3_6 As System.Windows.Forms.Label
    Public WithEvents oLbShrSpd As System.Windows.Forms.Label
    Public WithEvents _Label3_5 As System.Windows.Forms.Label
    Public WithEvents oLbShrAng As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _oLbPc_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents oLbTar As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents oLbStp As System.Windows.Forms.Label
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents oLbCut As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents oTxFolder As System.Windows.Forms.TextBox
    Public WithEvents oPbApply As System.Windows.Forms.Button
    Public WithEvents oTm As System.Windows.Forms.Timer
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents oLbHyd As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents oLbPc As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
End Class
