Partial Class IoFormControl
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IoFormControl))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.FrameInput = New System.Windows.Forms.GroupBox
        Me._S_InputNo_31 = New System.Windows.Forms.Label
        Me._Label2_31 = New System.Windows.Forms.Label
        Me._S_InputNo_30 = New System.Windows.Forms.Label
        Me._Label2_30 = New System.Windows.Forms.Label
        Me._S_InputNo_29 = New System.Windows.Forms.Label
        Me._S_InputNo_28 = New System.Windows.Forms.Label
        Me._Label2_29 = New System.Windows.Forms.Label
        Me._Label2_28 = New System.Windows.Forms.Label
        Me._S_InputNo_27 = New System.Windows.Forms.Label
        Me._Label2_27 = New System.Windows.Forms.Label
        Me._S_InputNo_26 = New System.Windows.Forms.Label
        Me._Label2_26 = New System.Windows.Forms.Label
        Me._S_InputNo_25 = New System.Windows.Forms.Label
        Me._S_InputNo_24 = New System.Windows.Forms.Label
        Me._Label2_25 = New System.Windows.Forms.Label
        Me._Label2_24 = New System.Windows.Forms.Label
        Me._S_InputNo_23 = New System.Windows.Forms.Label
        Me._Label2_23 = New System.Windows.Forms.Label
        Me._S_InputNo_22 = New System.Windows.Forms.Label
        Me._Label2_22 = New System.Windows.Forms.Label
        Me._S_InputNo_21 = New System.Windows.Forms.Label
        Me._S_InputNo_20 = New System.Windows.Forms.Label
        Me._Label2_21 = New System.Windows.Forms.Label
        Me._Label2_20 = New System.Windows.Forms.Label
        Me._S_InputNo_19 = New System.Windows.Forms.Label
        Me._Label2_19 = New System.Windows.Forms.Label
        Me._S_InputNo_18 = New System.Windows.Forms.Label
        Me._Label2_18 = New System.Windows.Forms.Label
        Me._Label2_17 = New System.Windows.Forms.Label
        Me._Label2_16 = New System.Windows.Forms.Label
        Me._S_InputNo_17 = New System.Windows.Forms.Label
        Me._S_InputNo_16 = New System.Windows.Forms.Label
        Me._Label2_8 = New System.Windows.Forms.Label
        Me._Label2_9 = New System.Windows.Forms.Label
        Me._Label2_10 = New System.Windows.Forms.Label
        Me._Label2_11 = New System.Windows.Forms.Label
        Me._S_InputNo_11 = New System.Windows.Forms.Label
        Me._S_InputNo_10 = New System.Windows.Forms.Label
        Me._S_InputNo_9 = New System.Windows.Forms.Label
        Me._S_InputNo_8 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me._Label2_5 = New System.Windows.Forms.Label
        Me._Label2_6 = New System.Windows.Forms.Label
        Me._Label2_7 = New System.Windows.Forms.Label
        Me._S_InputNo_0 = New System.Windows.Forms.Label
        Me._S_InputNo_1 = New System.Windows.Forms.Label
        Me._S_InputNo_2 = New System.Windows.Forms.Label
        Me._S_InputNo_3 = New System.Windows.Forms.Label
        Me._S_InputNo_4 = New System.Windows.Forms.Label
        Me._S_InputNo_5 = New System.Windows.Forms.Label
        Me._S_InputNo_6 = New System.Windows.Forms.Label
        Me._S_InputNo_7 = New System.Windows.Forms.Label
        Me._S_InputNo_12 = New System.Windows.Forms.Label
        Me._S_InputNo_13 = New System.Windows.Forms.Label
        Me._S_InputNo_14 = New System.Windows.Forms.Label
        Me._S_InputNo_15 = New System.Windows.Forms.Label
        Me._Label2_15 = New System.Windows.Forms.Label
        Me._Label2_14 = New System.Windows.Forms.Label
        Me._Label2_13 = New System.Windows.Forms.Label
        Me._Label2_12 = New System.Windows.Forms.Label
        Me.Frame4 = New System.Windows.Forms.Panel
        Me.Shape6 = New System.Windows.Forms.Label
        Me.Shape4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Shape5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Shape1 = New System.Windows.Forms.Label
        Me.Shape2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FrameOutPut = New System.Windows.Forms.GroupBox
        Me._CB_OutNo_28 = New System.Windows.Forms.Button
        Me._CB_OutNo_29 = New System.Windows.Forms.Button
        Me._CB_OutNo_30 = New System.Windows.Forms.Button
        Me._CB_OutNo_31 = New System.Windows.Forms.Button
        Me._CB_OutNo_24 = New System.Windows.Forms.Button
        Me._CB_OutNo_25 = New System.Windows.Forms.Button
        Me._CB_OutNo_26 = New System.Windows.Forms.Button
        Me._CB_OutNo_27 = New System.Windows.Forms.Button
        Me._CB_OutNo_20 = New System.Windows.Forms.Button
        Me._CB_OutNo_21 = New System.Windows.Forms.Button
        Me._CB_OutNo_22 = New System.Windows.Forms.Button
        Me._CB_OutNo_23 = New System.Windows.Forms.Button
        Me._CB_OutNo_16 = New System.Windows.Forms.Button
        Me._CB_OutNo_17 = New System.Windows.Forms.Button
        Me._CB_OutNo_18 = New System.Windows.Forms.Button
        Me._CB_OutNo_19 = New System.Windows.Forms.Button
        Me._CB_OutNo_8 = New System.Windows.Forms.Button
        Me._CB_OutNo_9 = New System.Windows.Forms.Button
        Me._CB_OutNo_10 = New System.Windows.Forms.Button
        Me._CB_OutNo_11 = New System.Windows.Forms.Button
        Me._CB_OutNo_0 = New System.Windows.Forms.Button
        Me._CB_OutNo_15 = New System.Windows.Forms.Button
        Me._CB_OutNo_14 = New System.Windows.Forms.Button
        Me._CB_OutNo_13 = New System.Windows.Forms.Button
        Me._CB_OutNo_12 = New System.Windows.Forms.Button
        Me._CB_OutNo_7 = New System.Windows.Forms.Button
        Me._CB_OutNo_6 = New System.Windows.Forms.Button
        Me._CB_OutNo_5 = New System.Windows.Forms.Button
        Me._CB_OutNo_4 = New System.Windows.Forms.Button
        Me._CB_OutNo_3 = New System.Windows.Forms.Button
        Me._CB_OutNo_2 = New System.Windows.Forms.Button
        Me._CB_OutNo_1 = New System.Windows.Forms.Button
        Me._S_OutputNo_31 = New System.Windows.Forms.Label
        Me._S_OutputNo_30 = New System.Windows.Forms.Label
        Me._S_OutputNo_29 = New System.Windows.Forms.Label
        Me._S_OutputNo_28 = New System.Windows.Forms.Label
        Me._S_OutputNo_27 = New System.Windows.Forms.Label
        Me._S_OutputNo_26 = New System.Windows.Forms.Label
        Me._S_OutputNo_25 = New System.Windows.Forms.Label
        Me._S_OutputNo_24 = New System.Windows.Forms.Label
        Me._S_OutputNo_23 = New System.Windows.Forms.Label
        Me._S_OutputNo_22 = New System.Windows.Forms.Label
        Me._S_OutputNo_21 = New System.Windows.Forms.Label
        Me._S_OutputNo_20 = New System.Windows.Forms.Label
        Me._S_OutputNo_19 = New System.Windows.Forms.Label
        Me._S_OutputNo_18 = New System.Windows.Forms.Label
        Me._S_OutputNo_17 = New System.Windows.Forms.Label
        Me._S_OutputNo_16 = New System.Windows.Forms.Label
        Me._S_OutputNo_8 = New System.Windows.Forms.Label
        Me._S_OutputNo_9 = New System.Windows.Forms.Label
        Me._S_OutputNo_10 = New System.Windows.Forms.Label
        Me._S_OutputNo_11 = New System.Windows.Forms.Label
        Me._S_OutputNo_0 = New System.Windows.Forms.Label
        Me._S_OutputNo_3 = New System.Windows.Forms.Label
        Me._S_OutputNo_15 = New System.Windows.Forms.Label
        Me._S_OutputNo_14 = New System.Windows.Forms.Label
        Me._S_OutputNo_13 = New System.Windows.Forms.Label
        Me._S_OutputNo_12 = New System.Windows.Forms.Label
        Me._S_OutputNo_7 = New System.Windows.Forms.Label
        Me._S_OutputNo_6 = New System.Windows.Forms.Label
        Me._S_OutputNo_5 = New System.Windows.Forms.Label
        Me._S_OutputNo_4 = New System.Windows.Forms.Label
        Me._S_OutputNo_2 = New System.Windows.Forms.Label
        Me._S_OutputNo_1 = New System.Windows.Forms.Label
        Me.CB_OutNo = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.S_InputNo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.S_OutputNo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.FrameInput.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.FrameOutPut.SuspendLayout()
        CType(Me.CB_OutNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_InputNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_OutputNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FrameInput
        '
        Me.FrameInput.BackColor = System.Drawing.SystemColors.Control
        Me.FrameInput.Controls.Add(Me._S_InputNo_31)
        Me.FrameInput.Controls.Add(Me._Label2_31)
        Me.FrameInput.Controls.Add(Me._S_InputNo_30)
        Me.FrameInput.Controls.Add(Me._Label2_30)
        Me.FrameInput.Controls.Add(Me._S_InputNo_29)
        Me.FrameInput.Controls.Add(Me._S_InputNo_28)
        Me.FrameInput.Controls.Add(Me._Label2_29)
        Me.FrameInput.Controls.Add(Me._Label2_28)
        Me.FrameInput.Controls.Add(Me._S_InputNo_27)
        Me.FrameInput.Controls.Add(Me._Label2_27)
        Me.FrameInput.Controls.Add(Me._S_InputNo_26)
        Me.FrameInput.Controls.Add(Me._Label2_26)
        Me.FrameInput.Controls.Add(Me._S_InputNo_25)
        Me.FrameInput.Controls.Add(Me._S_InputNo_24)
        Me.FrameInput.Controls.Add(Me._Label2_25)
        Me.FrameInput.Controls.Add(Me._Label2_24)
        Me.FrameInput.Controls.Add(Me._S_InputNo_23)
        Me.FrameInput.Controls.Add(Me._Label2_23)
        Me.FrameInput.Controls.Add(Me._S_InputNo_22)
        Me.FrameInput.Controls.Add(Me._Label2_22)
        Me.FrameInput.Controls.Add(Me._S_InputNo_21)
        Me.FrameInput.Controls.Add(Me._S_InputNo_20)
        Me.FrameInput.Controls.Add(Me._Label2_21)
        Me.FrameInput.Controls.Add(Me._Label2_20)
        Me.FrameInput.Controls.Add(Me._S_InputNo_19)
        Me.FrameInput.Controls.Add(Me._Label2_19)
        Me.FrameInput.Controls.Add(Me._S_InputNo_18)
        Me.FrameInput.Controls.Add(Me._Label2_18)
        Me.FrameInput.Controls.Add(Me._Label2_17)
        Me.FrameInput.Controls.Add(Me._Label2_16)
        Me.FrameInput.Controls.Add(Me._S_InputNo_17)
        Me.FrameInput.Controls.Add(Me._S_InputNo_16)
        Me.FrameInput.Controls.Add(Me._Label2_8)
        Me.FrameInput.Controls.Add(Me._Label2_9)
        Me.FrameInput.Controls.Add(Me._Label2_10)
        Me.FrameInput.Controls.Add(Me._Label2_11)
        Me.FrameInput.Controls.Add(Me._S_InputNo_11)
        Me.FrameInput.Controls.Add(Me._S_InputNo_10)
        Me.FrameInput.Controls.Add(Me._S_InputNo_9)
        Me.FrameInput.Controls.Add(Me._S_InputNo_8)
        Me.FrameInput.Controls.Add(Me._Label2_0)
        Me.FrameInput.Controls.Add(Me._Label2_1)
        Me.FrameInput.Controls.Add(Me._Label2_2)
        Me.FrameInput.Controls.Add(Me._Label2_3)
        Me.FrameInput.Controls.Add(Me._Label2_4)
        Me.FrameInput.Controls.Add(Me._Label2_5)
        Me.FrameInput.Controls.Add(Me._Label2_6)
        Me.FrameInput.Controls.Add(Me._Label2_7)
        Me.FrameInput.Controls.Add(Me._S_InputNo_0)
        Me.FrameInput.Controls.Add(Me._S_InputNo_1)
        Me.FrameInput.Controls.Add(Me._S_InputNo_2)
        Me.FrameInput.Controls.Add(Me._S_InputNo_3)
        Me.FrameInput.Controls.Add(Me._S_InputNo_4)
        Me.FrameInput.Controls.Add(Me._S_InputNo_5)
        Me.FrameInput.Controls.Add(Me._S_InputNo_6)
        Me.FrameInput.Controls.Add(Me._S_InputNo_7)
        Me.FrameInput.Controls.Add(Me._S_InputNo_12)
        Me.FrameInput.Controls.Add(Me._S_InputNo_13)
        Me.FrameInput.Controls.Add(Me._S_InputNo_14)
        Me.FrameInput.Controls.Add(Me._S_InputNo_15)
        Me.FrameInput.Controls.Add(Me._Label2_15)
        Me.FrameInput.Controls.Add(Me._Label2_14)
        Me.FrameInput.Controls.Add(Me._Label2_13)
        Me.FrameInput.Controls.Add(Me._Label2_12)
        Me.FrameInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameInput.Location = New System.Drawing.Point(16, 24)
        Me.FrameInput.Name = "FrameInput"
        Me.FrameInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameInput.Size = New System.Drawing.Size(537, 177)
        Me.FrameInput.TabIndex = 20
        Me.FrameInput.TabStop = False
        Me.FrameInput.Text = "通用输入信号电平"
        '
        '_S_InputNo_31
        '
        Me._S_InputNo_31.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_31.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_31, CType(31, Short))
        Me._S_InputNo_31.Location = New System.Drawing.Point(456, 145)
        Me._S_InputNo_31.Name = "_S_InputNo_31"
        Me._S_InputNo_31.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_31.TabIndex = 0
        Me._S_InputNo_31.Text = "_S_InputNo_31"
        '
        '_Label2_31
        '
        Me._Label2_31.AutoSize = True
        Me._Label2_31.BackColor = System.Drawing.Color.Transparent
        Me._Label2_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_31, CType(31, Short))
        Me._Label2_31.Location = New System.Drawing.Point(400, 144)
        Me._Label2_31.Name = "_Label2_31"
        Me._Label2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_31.Size = New System.Drawing.Size(41, 12)
        Me._Label2_31.TabIndex = 58
        Me._Label2_31.Text = "第32位"
        '
        '_S_InputNo_30
        '
        Me._S_InputNo_30.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_30.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_30, CType(30, Short))
        Me._S_InputNo_30.Location = New System.Drawing.Point(328, 145)
        Me._S_InputNo_30.Name = "_S_InputNo_30"
        Me._S_InputNo_30.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_30.TabIndex = 59
        Me._S_InputNo_30.Text = "_S_InputNo_30"
        '
        '_Label2_30
        '
        Me._Label2_30.AutoSize = True
        Me._Label2_30.BackColor = System.Drawing.Color.Transparent
        Me._Label2_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_30, CType(30, Short))
        Me._Label2_30.Location = New System.Drawing.Point(280, 144)
        Me._Label2_30.Name = "_Label2_30"
        Me._Label2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_30.Size = New System.Drawing.Size(41, 12)
        Me._Label2_30.TabIndex = 57
        Me._Label2_30.Text = "第31位"
        '
        '_S_InputNo_29
        '
        Me._S_InputNo_29.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_29.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_29, CType(29, Short))
        Me._S_InputNo_29.Location = New System.Drawing.Point(200, 145)
        Me._S_InputNo_29.Name = "_S_InputNo_29"
        Me._S_InputNo_29.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_29.TabIndex = 60
        Me._S_InputNo_29.Text = "_S_InputNo_29"
        '
        '_S_InputNo_28
        '
        Me._S_InputNo_28.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_28.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_28, CType(28, Short))
        Me._S_InputNo_28.Location = New System.Drawing.Point(80, 145)
        Me._S_InputNo_28.Name = "_S_InputNo_28"
        Me._S_InputNo_28.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_28.TabIndex = 61
        Me._S_InputNo_28.Text = "_S_InputNo_28"
        '
        '_Label2_29
        '
        Me._Label2_29.AutoSize = True
        Me._Label2_29.BackColor = System.Drawing.Color.Transparent
        Me._Label2_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_29, CType(29, Short))
        Me._Label2_29.Location = New System.Drawing.Point(152, 144)
        Me._Label2_29.Name = "_Label2_29"
        Me._Label2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_29.Size = New System.Drawing.Size(41, 12)
        Me._Label2_29.TabIndex = 56
        Me._Label2_29.Text = "第30位"
        '
        '_Label2_28
        '
        Me._Label2_28.AutoSize = True
        Me._Label2_28.BackColor = System.Drawing.Color.Transparent
        Me._Label2_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_28, CType(28, Short))
        Me._Label2_28.Location = New System.Drawing.Point(24, 144)
        Me._Label2_28.Name = "_Label2_28"
        Me._Label2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_28.Size = New System.Drawing.Size(41, 12)
        Me._Label2_28.TabIndex = 55
        Me._Label2_28.Text = "第29位"
        '
        '_S_InputNo_27
        '
        Me._S_InputNo_27.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_27.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_27, CType(27, Short))
        Me._S_InputNo_27.Location = New System.Drawing.Point(456, 129)
        Me._S_InputNo_27.Name = "_S_InputNo_27"
        Me._S_InputNo_27.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_27.TabIndex = 62
        Me._S_InputNo_27.Text = "_S_InputNo_27"
        '
        '_Label2_27
        '
        Me._Label2_27.AutoSize = True
        Me._Label2_27.BackColor = System.Drawing.Color.Transparent
        Me._Label2_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_27, CType(27, Short))
        Me._Label2_27.Location = New System.Drawing.Point(400, 128)
        Me._Label2_27.Name = "_Label2_27"
        Me._Label2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_27.Size = New System.Drawing.Size(41, 12)
        Me._Label2_27.TabIndex = 54
        Me._Label2_27.Text = "第28位"
        '
        '_S_InputNo_26
        '
        Me._S_InputNo_26.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_26.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_26, CType(26, Short))
        Me._S_InputNo_26.Location = New System.Drawing.Point(328, 129)
        Me._S_InputNo_26.Name = "_S_InputNo_26"
        Me._S_InputNo_26.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_26.TabIndex = 63
        Me._S_InputNo_26.Text = "_S_InputNo_26"
        '
        '_Label2_26
        '
        Me._Label2_26.AutoSize = True
        Me._Label2_26.BackColor = System.Drawing.Color.Transparent
        Me._Label2_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_26, CType(26, Short))
        Me._Label2_26.Location = New System.Drawing.Point(280, 128)
        Me._Label2_26.Name = "_Label2_26"
        Me._Label2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_26.Size = New System.Drawing.Size(41, 12)
        Me._Label2_26.TabIndex = 53
        Me._Label2_26.Text = "第27位"
        '
        '_S_InputNo_25
        '
        Me._S_InputNo_25.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_25.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_25, CType(25, Short))
        Me._S_InputNo_25.Location = New System.Drawing.Point(200, 129)
        Me._S_InputNo_25.Name = "_S_InputNo_25"
        Me._S_InputNo_25.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_25.TabIndex = 64
        Me._S_InputNo_25.Text = "_S_InputNo_25"
        '
        '_S_InputNo_24
        '
        Me._S_InputNo_24.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_24.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_24, CType(24, Short))
        Me._S_InputNo_24.Location = New System.Drawing.Point(80, 129)
        Me._S_InputNo_24.Name = "_S_InputNo_24"
        Me._S_InputNo_24.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_24.TabIndex = 65
        Me._S_InputNo_24.Text = "_S_InputNo_24"
        '
        '_Label2_25
        '
        Me._Label2_25.AutoSize = True
        Me._Label2_25.BackColor = System.Drawing.Color.Transparent
        Me._Label2_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_25, CType(25, Short))
        Me._Label2_25.Location = New System.Drawing.Point(152, 128)
        Me._Label2_25.Name = "_Label2_25"
        Me._Label2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_25.Size = New System.Drawing.Size(41, 12)
        Me._Label2_25.TabIndex = 52
        Me._Label2_25.Text = "第26位"
        '
        '_Label2_24
        '
        Me._Label2_24.AutoSize = True
        Me._Label2_24.BackColor = System.Drawing.Color.Transparent
        Me._Label2_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_24, CType(24, Short))
        Me._Label2_24.Location = New System.Drawing.Point(24, 128)
        Me._Label2_24.Name = "_Label2_24"
        Me._Label2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_24.Size = New System.Drawing.Size(41, 12)
        Me._Label2_24.TabIndex = 51
        Me._Label2_24.Text = "第25位"
        '
        '_S_InputNo_23
        '
        Me._S_InputNo_23.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_23.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_23, CType(23, Short))
        Me._S_InputNo_23.Location = New System.Drawing.Point(456, 114)
        Me._S_InputNo_23.Name = "_S_InputNo_23"
        Me._S_InputNo_23.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_23.TabIndex = 66
        Me._S_InputNo_23.Text = "_S_InputNo_23"
        '
        '_Label2_23
        '
        Me._Label2_23.AutoSize = True
        Me._Label2_23.BackColor = System.Drawing.Color.Transparent
        Me._Label2_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_23, CType(23, Short))
        Me._Label2_23.Location = New System.Drawing.Point(400, 113)
        Me._Label2_23.Name = "_Label2_23"
        Me._Label2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_23.Size = New System.Drawing.Size(41, 12)
        Me._Label2_23.TabIndex = 50
        Me._Label2_23.Text = "第24位"
        '
        '_S_InputNo_22
        '
        Me._S_InputNo_22.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_22.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_22, CType(22, Short))
        Me._S_InputNo_22.Location = New System.Drawing.Point(328, 114)
        Me._S_InputNo_22.Name = "_S_InputNo_22"
        Me._S_InputNo_22.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_22.TabIndex = 67
        Me._S_InputNo_22.Text = "_S_InputNo_22"
        '
        '_Label2_22
        '
        Me._Label2_22.AutoSize = True
        Me._Label2_22.BackColor = System.Drawing.Color.Transparent
        Me._Label2_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_22, CType(22, Short))
        Me._Label2_22.Location = New System.Drawing.Point(280, 113)
        Me._Label2_22.Name = "_Label2_22"
        Me._Label2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_22.Size = New System.Drawing.Size(41, 12)
        Me._Label2_22.TabIndex = 49
        Me._Label2_22.Text = "第23位"
        '
        '_S_InputNo_21
        '
        Me._S_InputNo_21.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_21.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_21, CType(21, Short))
        Me._S_InputNo_21.Location = New System.Drawing.Point(200, 114)
        Me._S_InputNo_21.Name = "_S_InputNo_21"
        Me._S_InputNo_21.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_21.TabIndex = 68
        Me._S_InputNo_21.Text = "_S_InputNo_21"
        '
        '_S_InputNo_20
        '
        Me._S_InputNo_20.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_20.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_20, CType(20, Short))
        Me._S_InputNo_20.Location = New System.Drawing.Point(80, 114)
        Me._S_InputNo_20.Name = "_S_InputNo_20"
        Me._S_InputNo_20.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_20.TabIndex = 69
        Me._S_InputNo_20.Text = "_S_InputNo_20"
        '
        '_Label2_21
        '
        Me._Label2_21.AutoSize = True
        Me._Label2_21.BackColor = System.Drawing.Color.Transparent
        Me._Label2_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_21, CType(21, Short))
        Me._Label2_21.Location = New System.Drawing.Point(152, 113)
        Me._Label2_21.Name = "_Label2_21"
        Me._Label2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_21.Size = New System.Drawing.Size(41, 12)
        Me._Label2_21.TabIndex = 48
        Me._Label2_21.Text = "第22位"
        '
        '_Label2_20
        '
        Me._Label2_20.AutoSize = True
        Me._Label2_20.BackColor = System.Drawing.Color.Transparent
        Me._Label2_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_20, CType(20, Short))
        Me._Label2_20.Location = New System.Drawing.Point(24, 113)
        Me._Label2_20.Name = "_Label2_20"
        Me._Label2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_20.Size = New System.Drawing.Size(41, 12)
        Me._Label2_20.TabIndex = 47
        Me._Label2_20.Text = "第21位"
        '
        '_S_InputNo_19
        '
        Me._S_InputNo_19.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_19.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_19, CType(19, Short))
        Me._S_InputNo_19.Location = New System.Drawing.Point(456, 96)
        Me._S_InputNo_19.Name = "_S_InputNo_19"
        Me._S_InputNo_19.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_19.TabIndex = 70
        Me._S_InputNo_19.Text = "_S_InputNo_19"
        '
        '_Label2_19
        '
        Me._Label2_19.AutoSize = True
        Me._Label2_19.BackColor = System.Drawing.Color.Transparent
        Me._Label2_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_19, CType(19, Short))
        Me._Label2_19.Location = New System.Drawing.Point(400, 95)
        Me._Label2_19.Name = "_Label2_19"
        Me._Label2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_19.Size = New System.Drawing.Size(41, 12)
        Me._Label2_19.TabIndex = 46
        Me._Label2_19.Text = "第20位"
        '
        '_S_InputNo_18
        '
        Me._S_InputNo_18.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_18.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_18, CType(18, Short))
        Me._S_InputNo_18.Location = New System.Drawing.Point(328, 96)
        Me._S_InputNo_18.Name = "_S_InputNo_18"
        Me._S_InputNo_18.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_18.TabIndex = 71
        Me._S_InputNo_18.Text = "_S_InputNo_18"
        '
        '_Label2_18
        '
        Me._Label2_18.AutoSize = True
        Me._Label2_18.BackColor = System.Drawing.Color.Transparent
        Me._Label2_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_18, CType(18, Short))
        Me._Label2_18.Location = New System.Drawing.Point(280, 96)
        Me._Label2_18.Name = "_Label2_18"
        Me._Label2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_18.Size = New System.Drawing.Size(41, 12)
        Me._Label2_18.TabIndex = 45
        Me._Label2_18.Text = "第19位"
        '
        '_Label2_17
        '
        Me._Label2_17.AutoSize = True
        Me._Label2_17.BackColor = System.Drawing.Color.Transparent
        Me._Label2_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_17, CType(17, Short))
        Me._Label2_17.Location = New System.Drawing.Point(24, 96)
        Me._Label2_17.Name = "_Label2_17"
        Me._Label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_17.Size = New System.Drawing.Size(41, 12)
        Me._Label2_17.TabIndex = 44
        Me._Label2_17.Text = "第17位"
        '
        '_Label2_16
        '
        Me._Label2_16.AutoSize = True
        Me._Label2_16.BackColor = System.Drawing.Color.Transparent
        Me._Label2_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_16, CType(16, Short))
        Me._Label2_16.Location = New System.Drawing.Point(152, 96)
        Me._Label2_16.Name = "_Label2_16"
        Me._Label2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_16.Size = New System.Drawing.Size(41, 12)
        Me._Label2_16.TabIndex = 43
        Me._Label2_16.Text = "第18位"
        '
        '_S_InputNo_17
        '
        Me._S_InputNo_17.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_17.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_17, CType(17, Short))
        Me._S_InputNo_17.Location = New System.Drawing.Point(200, 96)
        Me._S_InputNo_17.Name = "_S_InputNo_17"
        Me._S_InputNo_17.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_17.TabIndex = 72
        Me._S_InputNo_17.Text = "_S_InputNo_17"
        '
        '_S_InputNo_16
        '
        Me._S_InputNo_16.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_16.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_16, CType(16, Short))
        Me._S_InputNo_16.Location = New System.Drawing.Point(80, 96)
        Me._S_InputNo_16.Name = "_S_InputNo_16"
        Me._S_InputNo_16.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_16.TabIndex = 73
        Me._S_InputNo_16.Text = "_S_InputNo_16"
        '
        '_Label2_8
        '
        Me._Label2_8.BackColor = System.Drawing.Color.Transparent
        Me._Label2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_8, CType(8, Short))
        Me._Label2_8.Location = New System.Drawing.Point(24, 57)
        Me._Label2_8.Name = "_Label2_8"
        Me._Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_8.Size = New System.Drawing.Size(41, 17)
        Me._Label2_8.TabIndex = 37
        Me._Label2_8.Text = "第9位"
        '
        '_Label2_9
        '
        Me._Label2_9.BackColor = System.Drawing.Color.Transparent
        Me._Label2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_9, CType(9, Short))
        Me._Label2_9.Location = New System.Drawing.Point(152, 56)
        Me._Label2_9.Name = "_Label2_9"
        Me._Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_9.Size = New System.Drawing.Size(49, 17)
        Me._Label2_9.TabIndex = 36
        Me._Label2_9.Text = "第10位"
        '
        '_Label2_10
        '
        Me._Label2_10.BackColor = System.Drawing.Color.Transparent
        Me._Label2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_10, CType(10, Short))
        Me._Label2_10.Location = New System.Drawing.Point(280, 56)
        Me._Label2_10.Name = "_Label2_10"
        Me._Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_10.Size = New System.Drawing.Size(41, 17)
        Me._Label2_10.TabIndex = 35
        Me._Label2_10.Text = "第11位"
        '
        '_Label2_11
        '
        Me._Label2_11.BackColor = System.Drawing.Color.Transparent
        Me._Label2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_11, CType(11, Short))
        Me._Label2_11.Location = New System.Drawing.Point(400, 56)
        Me._Label2_11.Name = "_Label2_11"
        Me._Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_11.Size = New System.Drawing.Size(49, 17)
        Me._Label2_11.TabIndex = 34
        Me._Label2_11.Text = "第12位"
        '
        '_S_InputNo_11
        '
        Me._S_InputNo_11.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_11.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_11, CType(11, Short))
        Me._S_InputNo_11.Location = New System.Drawing.Point(456, 56)
        Me._S_InputNo_11.Name = "_S_InputNo_11"
        Me._S_InputNo_11.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_11.TabIndex = 74
        Me._S_InputNo_11.Text = "_S_InputNo_11"
        '
        '_S_InputNo_10
        '
        Me._S_InputNo_10.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_10.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_10, CType(10, Short))
        Me._S_InputNo_10.Location = New System.Drawing.Point(328, 56)
        Me._S_InputNo_10.Name = "_S_InputNo_10"
        Me._S_InputNo_10.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_10.TabIndex = 75
        Me._S_InputNo_10.Text = "_S_InputNo_10"
        '
        '_S_InputNo_9
        '
        Me._S_InputNo_9.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_9.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_9, CType(9, Short))
        Me._S_InputNo_9.Location = New System.Drawing.Point(200, 56)
        Me._S_InputNo_9.Name = "_S_InputNo_9"
        Me._S_InputNo_9.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_9.TabIndex = 76
        Me._S_InputNo_9.Text = "_S_InputNo_9"
        '
        '_S_InputNo_8
        '
        Me._S_InputNo_8.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_8.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_8, CType(8, Short))
        Me._S_InputNo_8.Location = New System.Drawing.Point(80, 56)
        Me._S_InputNo_8.Name = "_S_InputNo_8"
        Me._S_InputNo_8.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_8.TabIndex = 77
        Me._S_InputNo_8.Text = "_S_InputNo_8"
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(24, 16)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(41, 17)
        Me._Label2_0.TabIndex = 32
        Me._Label2_0.Text = "第1位"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(152, 16)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(49, 17)
        Me._Label2_1.TabIndex = 31
        Me._Label2_1.Text = "第2位"
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.Transparent
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(280, 16)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(41, 17)
        Me._Label2_2.TabIndex = 30
        Me._Label2_2.Text = "第3位"
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.Transparent
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(400, 16)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(49, 17)
        Me._Label2_3.TabIndex = 29
        Me._Label2_3.Text = "第4位"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.Transparent
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(24, 37)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(41, 17)
        Me._Label2_4.TabIndex = 28
        Me._Label2_4.Text = "第5位"
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.Color.Transparent
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
        Me._Label2_5.Location = New System.Drawing.Point(152, 36)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(49, 17)
        Me._Label2_5.TabIndex = 27
        Me._Label2_5.Text = "第6位"
        '
        '_Label2_6
        '
        Me._Label2_6.BackColor = System.Drawing.Color.Transparent
        Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
        Me._Label2_6.Location = New System.Drawing.Point(280, 36)
        Me._Label2_6.Name = "_Label2_6"
        Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_6.Size = New System.Drawing.Size(41, 17)
        Me._Label2_6.TabIndex = 26
        Me._Label2_6.Text = "第7位"
        '
        '_Label2_7
        '
        Me._Label2_7.BackColor = System.Drawing.Color.Transparent
        Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_7, CType(7, Short))
        Me._Label2_7.Location = New System.Drawing.Point(400, 36)
        Me._Label2_7.Name = "_Label2_7"
        Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_7.Size = New System.Drawing.Size(49, 17)
        Me._Label2_7.TabIndex = 25
        Me._Label2_7.Text = "第8位"
        '
        '_S_InputNo_0
        '
        Me._S_InputNo_0.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_0.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_0, CType(0, Short))
        Me._S_InputNo_0.Location = New System.Drawing.Point(80, 16)
        Me._S_InputNo_0.Name = "_S_InputNo_0"
        Me._S_InputNo_0.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_0.TabIndex = 78
        Me._S_InputNo_0.Text = "_S_InputNo_0"
        '
        '_S_InputNo_1
        '
        Me._S_InputNo_1.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_1.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_1, CType(1, Short))
        Me._S_InputNo_1.Location = New System.Drawing.Point(200, 16)
        Me._S_InputNo_1.Name = "_S_InputNo_1"
        Me._S_InputNo_1.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_1.TabIndex = 79
        Me._S_InputNo_1.Text = "_S_InputNo_1"
        '
        '_S_InputNo_2
        '
        Me._S_InputNo_2.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_2.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_2, CType(2, Short))
        Me._S_InputNo_2.Location = New System.Drawing.Point(328, 16)
        Me._S_InputNo_2.Name = "_S_InputNo_2"
        Me._S_InputNo_2.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_2.TabIndex = 80
        Me._S_InputNo_2.Text = "_S_InputNo_2"
        '
        '_S_InputNo_3
        '
        Me._S_InputNo_3.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_3.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_3, CType(3, Short))
        Me._S_InputNo_3.Location = New System.Drawing.Point(456, 16)
        Me._S_InputNo_3.Name = "_S_InputNo_3"
        Me._S_InputNo_3.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_3.TabIndex = 81
        Me._S_InputNo_3.Text = "_S_InputNo_3"
        '
        '_S_InputNo_4
        '
        Me._S_InputNo_4.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_4.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_4, CType(4, Short))
        Me._S_InputNo_4.Location = New System.Drawing.Point(80, 36)
        Me._S_InputNo_4.Name = "_S_InputNo_4"
        Me._S_InputNo_4.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_4.TabIndex = 82
        Me._S_InputNo_4.Text = "_S_InputNo_4"
        '
        '_S_InputNo_5
        '
        Me._S_InputNo_5.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_5.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_5, CType(5, Short))
        Me._S_InputNo_5.Location = New System.Drawing.Point(200, 36)
        Me._S_InputNo_5.Name = "_S_InputNo_5"
        Me._S_InputNo_5.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_5.TabIndex = 83
        Me._S_InputNo_5.Text = "_S_InputNo_5"
        '
        '_S_InputNo_6
        '
        Me._S_InputNo_6.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_6.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_6, CType(6, Short))
        Me._S_InputNo_6.Location = New System.Drawing.Point(328, 36)
        Me._S_InputNo_6.Name = "_S_InputNo_6"
        Me._S_InputNo_6.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_6.TabIndex = 84
        Me._S_InputNo_6.Text = "_S_InputNo_6"
        '
        '_S_InputNo_7
        '
        Me._S_InputNo_7.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_7.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_7, CType(7, Short))
        Me._S_InputNo_7.Location = New System.Drawing.Point(456, 36)
        Me._S_InputNo_7.Name = "_S_InputNo_7"
        Me._S_InputNo_7.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_7.TabIndex = 85
        Me._S_InputNo_7.Text = "_S_InputNo_7"
        '
        '_S_InputNo_12
        '
        Me._S_InputNo_12.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_12.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_12, CType(12, Short))
        Me._S_InputNo_12.Location = New System.Drawing.Point(80, 76)
        Me._S_InputNo_12.Name = "_S_InputNo_12"
        Me._S_InputNo_12.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_12.TabIndex = 86
        Me._S_InputNo_12.Text = "_S_InputNo_12"
        '
        '_S_InputNo_13
        '
        Me._S_InputNo_13.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_13.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_13, CType(13, Short))
        Me._S_InputNo_13.Location = New System.Drawing.Point(200, 76)
        Me._S_InputNo_13.Name = "_S_InputNo_13"
        Me._S_InputNo_13.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_13.TabIndex = 87
        Me._S_InputNo_13.Text = "_S_InputNo_13"
        '
        '_S_InputNo_14
        '
        Me._S_InputNo_14.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_14.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_14, CType(14, Short))
        Me._S_InputNo_14.Location = New System.Drawing.Point(328, 76)
        Me._S_InputNo_14.Name = "_S_InputNo_14"
        Me._S_InputNo_14.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_14.TabIndex = 88
        Me._S_InputNo_14.Text = "_S_InputNo_14"
        '
        '_S_InputNo_15
        '
        Me._S_InputNo_15.BackColor = System.Drawing.Color.Red
        Me._S_InputNo_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_InputNo_15.ForeColor = System.Drawing.Color.Black
        Me.S_InputNo.SetIndex(Me._S_InputNo_15, CType(15, Short))
        Me._S_InputNo_15.Location = New System.Drawing.Point(456, 76)
        Me._S_InputNo_15.Name = "_S_InputNo_15"
        Me._S_InputNo_15.Size = New System.Drawing.Size(14, 11)
        Me._S_InputNo_15.TabIndex = 89
        Me._S_InputNo_15.Text = "_S_InputNo_15"
        '
        '_Label2_15
        '
        Me._Label2_15.BackColor = System.Drawing.Color.Transparent
        Me._Label2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_15, CType(15, Short))
        Me._Label2_15.Location = New System.Drawing.Point(400, 76)
        Me._Label2_15.Name = "_Label2_15"
        Me._Label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_15.Size = New System.Drawing.Size(49, 17)
        Me._Label2_15.TabIndex = 24
        Me._Label2_15.Text = "第16位"
        '
        '_Label2_14
        '
        Me._Label2_14.BackColor = System.Drawing.Color.Transparent
        Me._Label2_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_14, CType(14, Short))
        Me._Label2_14.Location = New System.Drawing.Point(280, 76)
        Me._Label2_14.Name = "_Label2_14"
        Me._Label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_14.Size = New System.Drawing.Size(41, 17)
        Me._Label2_14.TabIndex = 23
        Me._Label2_14.Text = "第15位"
        '
        '_Label2_13
        '
        Me._Label2_13.BackColor = System.Drawing.Color.Transparent
        Me._Label2_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_13, CType(13, Short))
        Me._Label2_13.Location = New System.Drawing.Point(152, 76)
        Me._Label2_13.Name = "_Label2_13"
        Me._Label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_13.Size = New System.Drawing.Size(49, 17)
        Me._Label2_13.TabIndex = 22
        Me._Label2_13.Text = "第14位"
        '
        '_Label2_12
        '
        Me._Label2_12.BackColor = System.Drawing.Color.Transparent
        Me._Label2_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_12, CType(12, Short))
        Me._Label2_12.Location = New System.Drawing.Point(24, 77)
        Me._Label2_12.Name = "_Label2_12"
        Me._Label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_12.Size = New System.Drawing.Size(41, 17)
        Me._Label2_12.TabIndex = 21
        Me._Label2_12.Text = "第13位"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.Shape6)
        Me.Frame4.Controls.Add(Me.Shape4)
        Me.Frame4.Controls.Add(Me.Label10)
        Me.Frame4.Controls.Add(Me.Shape5)
        Me.Frame4.Controls.Add(Me.Label3)
        Me.Frame4.Controls.Add(Me.Label4)
        Me.Frame4.Controls.Add(Me.Shape1)
        Me.Frame4.Controls.Add(Me.Shape2)
        Me.Frame4.Controls.Add(Me.Label5)
        Me.Frame4.Controls.Add(Me.Label6)
        Me.Frame4.Controls.Add(Me.Label7)
        Me.Frame4.Controls.Add(Me.Label8)
        Me.Frame4.Controls.Add(Me.Label9)
        Me.Frame4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(16, 448)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(465, 49)
        Me.Frame4.TabIndex = 12
        Me.Frame4.Text = "Frame4"
        '
        'Shape6
        '
        Me.Shape6.BackColor = System.Drawing.Color.Red
        Me.Shape6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape6.ForeColor = System.Drawing.Color.Black
        Me.Shape6.Location = New System.Drawing.Point(152, 32)
        Me.Shape6.Name = "Shape6"
        Me.Shape6.Size = New System.Drawing.Size(17, 11)
        Me.Shape6.TabIndex = 0
        Me.Shape6.Text = "Shape6"
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.Color.Red
        Me.Shape4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape4.ForeColor = System.Drawing.Color.Black
        Me.Shape4.Location = New System.Drawing.Point(232, 32)
        Me.Shape4.Name = "Shape4"
        Me.Shape4.Size = New System.Drawing.Size(17, 11)
        Me.Shape4.TabIndex = 1
        Me.Shape4.Text = "Shape4"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(336, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(41, 17)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "无效"
        '
        'Shape5
        '
        Me.Shape5.BackColor = System.Drawing.Color.Red
        Me.Shape5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape5.ForeColor = System.Drawing.Color.Black
        Me.Shape5.Location = New System.Drawing.Point(312, 8)
        Me.Shape5.Name = "Shape5"
        Me.Shape5.Size = New System.Drawing.Size(17, 11)
        Me.Shape5.TabIndex = 34
        Me.Shape5.Text = "Shape5"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(176, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(41, 17)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "低电平"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(256, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(49, 17)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "高电平"
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Red
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.ForeColor = System.Drawing.Color.Black
        Me.Shape1.Location = New System.Drawing.Point(152, 8)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(17, 11)
        Me.Shape1.TabIndex = 35
        Me.Shape1.Text = "Shape1"
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.Red
        Me.Shape2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape2.ForeColor = System.Drawing.Color.Black
        Me.Shape2.Location = New System.Drawing.Point(232, 8)
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Size = New System.Drawing.Size(17, 11)
        Me.Shape2.TabIndex = 36
        Me.Shape2.Text = "Shape2"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(0, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(41, 17)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "注:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(40, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(112, 12)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "电平显示"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(40, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(112, 12)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "状态显示"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(176, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(41, 17)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "无效"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(256, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(33, 17)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "有效"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'FrameOutPut
        '
        Me.FrameOutPut.BackColor = System.Drawing.SystemColors.Control
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_28)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_29)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_30)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_31)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_24)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_25)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_26)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_27)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_20)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_21)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_22)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_23)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_16)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_17)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_18)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_19)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_8)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_9)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_10)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_11)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_0)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_15)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_14)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_13)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_12)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_7)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_6)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_5)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_4)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_3)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_2)
        Me.FrameOutPut.Controls.Add(Me._CB_OutNo_1)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_31)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_30)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_29)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_28)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_27)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_26)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_25)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_24)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_23)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_22)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_21)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_20)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_19)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_18)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_17)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_16)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_8)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_9)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_10)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_11)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_0)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_3)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_15)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_14)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_13)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_12)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_7)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_6)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_5)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_4)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_2)
        Me.FrameOutPut.Controls.Add(Me._S_OutputNo_1)
        Me.FrameOutPut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameOutPut.Location = New System.Drawing.Point(16, 216)
        Me.FrameOutPut.Name = "FrameOutPut"
        Me.FrameOutPut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameOutPut.Size = New System.Drawing.Size(537, 217)
        Me.FrameOutPut.TabIndex = 0
        Me.FrameOutPut.TabStop = False
        Me.FrameOutPut.Text = "通用输出信号控制及电平"
        '
        '_CB_OutNo_28
        '
        Me._CB_OutNo_28.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_28, CType(28, Short))
        Me._CB_OutNo_28.Location = New System.Drawing.Point(8, 184)
        Me._CB_OutNo_28.Name = "_CB_OutNo_28"
        Me._CB_OutNo_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_28.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_28.TabIndex = 74
        Me._CB_OutNo_28.Text = "第29位"
        Me._CB_OutNo_28.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_29
        '
        Me._CB_OutNo_29.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_29, CType(29, Short))
        Me._CB_OutNo_29.Location = New System.Drawing.Point(128, 184)
        Me._CB_OutNo_29.Name = "_CB_OutNo_29"
        Me._CB_OutNo_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_29.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_29.TabIndex = 73
        Me._CB_OutNo_29.Text = "第30位"
        Me._CB_OutNo_29.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_30
        '
        Me._CB_OutNo_30.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_30, CType(30, Short))
        Me._CB_OutNo_30.Location = New System.Drawing.Point(256, 184)
        Me._CB_OutNo_30.Name = "_CB_OutNo_30"
        Me._CB_OutNo_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_30.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_30.TabIndex = 72
        Me._CB_OutNo_30.Text = "第31位"
        Me._CB_OutNo_30.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_31
        '
        Me._CB_OutNo_31.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_31, CType(31, Short))
        Me._CB_OutNo_31.Location = New System.Drawing.Point(384, 184)
        Me._CB_OutNo_31.Name = "_CB_OutNo_31"
        Me._CB_OutNo_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_31.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_31.TabIndex = 71
        Me._CB_OutNo_31.Text = "第32位"
        Me._CB_OutNo_31.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_24
        '
        Me._CB_OutNo_24.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_24, CType(24, Short))
        Me._CB_OutNo_24.Location = New System.Drawing.Point(8, 160)
        Me._CB_OutNo_24.Name = "_CB_OutNo_24"
        Me._CB_OutNo_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_24.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_24.TabIndex = 70
        Me._CB_OutNo_24.Text = "第25位"
        Me._CB_OutNo_24.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_25
        '
        Me._CB_OutNo_25.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_25, CType(25, Short))
        Me._CB_OutNo_25.Location = New System.Drawing.Point(128, 160)
        Me._CB_OutNo_25.Name = "_CB_OutNo_25"
        Me._CB_OutNo_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_25.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_25.TabIndex = 69
        Me._CB_OutNo_25.Text = "第26位"
        Me._CB_OutNo_25.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_26
        '
        Me._CB_OutNo_26.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_26, CType(26, Short))
        Me._CB_OutNo_26.Location = New System.Drawing.Point(256, 160)
        Me._CB_OutNo_26.Name = "_CB_OutNo_26"
        Me._CB_OutNo_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_26.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_26.TabIndex = 68
        Me._CB_OutNo_26.Text = "第27位"
        Me._CB_OutNo_26.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_27
        '
        Me._CB_OutNo_27.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_27, CType(27, Short))
        Me._CB_OutNo_27.Location = New System.Drawing.Point(384, 160)
        Me._CB_OutNo_27.Name = "_CB_OutNo_27"
        Me._CB_OutNo_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_27.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_27.TabIndex = 67
        Me._CB_OutNo_27.Text = "第28位"
        Me._CB_OutNo_27.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_20
        '
        Me._CB_OutNo_20.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_20, CType(20, Short))
        Me._CB_OutNo_20.Location = New System.Drawing.Point(8, 136)
        Me._CB_OutNo_20.Name = "_CB_OutNo_20"
        Me._CB_OutNo_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_20.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_20.TabIndex = 66
        Me._CB_OutNo_20.Text = "第21位"
        Me._CB_OutNo_20.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_21
        '
        Me._CB_OutNo_21.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_21, CType(21, Short))
        Me._CB_OutNo_21.Location = New System.Drawing.Point(128, 136)
        Me._CB_OutNo_21.Name = "_CB_OutNo_21"
        Me._CB_OutNo_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_21.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_21.TabIndex = 65
        Me._CB_OutNo_21.Text = "第22位"
        Me._CB_OutNo_21.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_22
        '
        Me._CB_OutNo_22.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_22, CType(22, Short))
        Me._CB_OutNo_22.Location = New System.Drawing.Point(256, 136)
        Me._CB_OutNo_22.Name = "_CB_OutNo_22"
        Me._CB_OutNo_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_22.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_22.TabIndex = 64
        Me._CB_OutNo_22.Text = "第23位"
        Me._CB_OutNo_22.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_23
        '
        Me._CB_OutNo_23.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_23, CType(23, Short))
        Me._CB_OutNo_23.Location = New System.Drawing.Point(384, 136)
        Me._CB_OutNo_23.Name = "_CB_OutNo_23"
        Me._CB_OutNo_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_23.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_23.TabIndex = 63
        Me._CB_OutNo_23.Text = "第24位"
        Me._CB_OutNo_23.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_16
        '
        Me._CB_OutNo_16.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_16, CType(16, Short))
        Me._CB_OutNo_16.Location = New System.Drawing.Point(8, 112)
        Me._CB_OutNo_16.Name = "_CB_OutNo_16"
        Me._CB_OutNo_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_16.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_16.TabIndex = 62
        Me._CB_OutNo_16.Text = "第17位"
        Me._CB_OutNo_16.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_17
        '
        Me._CB_OutNo_17.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_17, CType(17, Short))
        Me._CB_OutNo_17.Location = New System.Drawing.Point(128, 112)
        Me._CB_OutNo_17.Name = "_CB_OutNo_17"
        Me._CB_OutNo_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_17.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_17.TabIndex = 61
        Me._CB_OutNo_17.Text = "第18位"
        Me._CB_OutNo_17.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_18
        '
        Me._CB_OutNo_18.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_18, CType(18, Short))
        Me._CB_OutNo_18.Location = New System.Drawing.Point(256, 112)
        Me._CB_OutNo_18.Name = "_CB_OutNo_18"
        Me._CB_OutNo_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_18.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_18.TabIndex = 60
        Me._CB_OutNo_18.Text = "第19位"
        Me._CB_OutNo_18.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_19
        '
        Me._CB_OutNo_19.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_19, CType(19, Short))
        Me._CB_OutNo_19.Location = New System.Drawing.Point(384, 112)
        Me._CB_OutNo_19.Name = "_CB_OutNo_19"
        Me._CB_OutNo_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_19.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_19.TabIndex = 59
        Me._CB_OutNo_19.Text = "第20位"
        Me._CB_OutNo_19.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_8
        '
        Me._CB_OutNo_8.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_8, CType(8, Short))
        Me._CB_OutNo_8.Location = New System.Drawing.Point(8, 64)
        Me._CB_OutNo_8.Name = "_CB_OutNo_8"
        Me._CB_OutNo_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_8.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_8.TabIndex = 42
        Me._CB_OutNo_8.Text = "第 9位"
        Me._CB_OutNo_8.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_9
        '
        Me._CB_OutNo_9.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_9, CType(9, Short))
        Me._CB_OutNo_9.Location = New System.Drawing.Point(128, 64)
        Me._CB_OutNo_9.Name = "_CB_OutNo_9"
        Me._CB_OutNo_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_9.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_9.TabIndex = 41
        Me._CB_OutNo_9.Text = "第10位"
        Me._CB_OutNo_9.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_10
        '
        Me._CB_OutNo_10.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_10, CType(10, Short))
        Me._CB_OutNo_10.Location = New System.Drawing.Point(256, 64)
        Me._CB_OutNo_10.Name = "_CB_OutNo_10"
        Me._CB_OutNo_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_10.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_10.TabIndex = 40
        Me._CB_OutNo_10.Text = "第11位"
        Me._CB_OutNo_10.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_11
        '
        Me._CB_OutNo_11.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_11, CType(11, Short))
        Me._CB_OutNo_11.Location = New System.Drawing.Point(384, 64)
        Me._CB_OutNo_11.Name = "_CB_OutNo_11"
        Me._CB_OutNo_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_11.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_11.TabIndex = 39
        Me._CB_OutNo_11.Text = "第12位"
        Me._CB_OutNo_11.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_0
        '
        Me._CB_OutNo_0.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_0, CType(0, Short))
        Me._CB_OutNo_0.Location = New System.Drawing.Point(8, 16)
        Me._CB_OutNo_0.Name = "_CB_OutNo_0"
        Me._CB_OutNo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_0.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_0.TabIndex = 38
        Me._CB_OutNo_0.Text = "第 1位"
        Me._CB_OutNo_0.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_15
        '
        Me._CB_OutNo_15.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_15, CType(15, Short))
        Me._CB_OutNo_15.Location = New System.Drawing.Point(384, 88)
        Me._CB_OutNo_15.Name = "_CB_OutNo_15"
        Me._CB_OutNo_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_15.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_15.TabIndex = 11
        Me._CB_OutNo_15.Text = "第16位"
        Me._CB_OutNo_15.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_14
        '
        Me._CB_OutNo_14.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_14, CType(14, Short))
        Me._CB_OutNo_14.Location = New System.Drawing.Point(256, 88)
        Me._CB_OutNo_14.Name = "_CB_OutNo_14"
        Me._CB_OutNo_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_14.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_14.TabIndex = 10
        Me._CB_OutNo_14.Text = "第15位"
        Me._CB_OutNo_14.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_13
        '
        Me._CB_OutNo_13.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_13, CType(13, Short))
        Me._CB_OutNo_13.Location = New System.Drawing.Point(128, 88)
        Me._CB_OutNo_13.Name = "_CB_OutNo_13"
        Me._CB_OutNo_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_13.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_13.TabIndex = 9
        Me._CB_OutNo_13.Text = "第14位"
        Me._CB_OutNo_13.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_12
        '
        Me._CB_OutNo_12.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_12, CType(12, Short))
        Me._CB_OutNo_12.Location = New System.Drawing.Point(8, 88)
        Me._CB_OutNo_12.Name = "_CB_OutNo_12"
        Me._CB_OutNo_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_12.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_12.TabIndex = 8
        Me._CB_OutNo_12.Text = "第13位"
        Me._CB_OutNo_12.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_7
        '
        Me._CB_OutNo_7.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_7, CType(7, Short))
        Me._CB_OutNo_7.Location = New System.Drawing.Point(384, 40)
        Me._CB_OutNo_7.Name = "_CB_OutNo_7"
        Me._CB_OutNo_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_7.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_7.TabIndex = 7
        Me._CB_OutNo_7.Text = "第 8位"
        Me._CB_OutNo_7.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_6
        '
        Me._CB_OutNo_6.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_6, CType(6, Short))
        Me._CB_OutNo_6.Location = New System.Drawing.Point(256, 40)
        Me._CB_OutNo_6.Name = "_CB_OutNo_6"
        Me._CB_OutNo_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_6.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_6.TabIndex = 6
        Me._CB_OutNo_6.Text = "第 7位"
        Me._CB_OutNo_6.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_5
        '
        Me._CB_OutNo_5.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_5, CType(5, Short))
        Me._CB_OutNo_5.Location = New System.Drawing.Point(128, 40)
        Me._CB_OutNo_5.Name = "_CB_OutNo_5"
        Me._CB_OutNo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_5.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_5.TabIndex = 5
        Me._CB_OutNo_5.Text = "第 6位"
        Me._CB_OutNo_5.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_4
        '
        Me._CB_OutNo_4.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_4, CType(4, Short))
        Me._CB_OutNo_4.Location = New System.Drawing.Point(8, 40)
        Me._CB_OutNo_4.Name = "_CB_OutNo_4"
        Me._CB_OutNo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_4.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_4.TabIndex = 4
        Me._CB_OutNo_4.Text = "第 5位"
        Me._CB_OutNo_4.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_3
        '
        Me._CB_OutNo_3.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_3, CType(3, Short))
        Me._CB_OutNo_3.Location = New System.Drawing.Point(384, 16)
        Me._CB_OutNo_3.Name = "_CB_OutNo_3"
        Me._CB_OutNo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_3.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_3.TabIndex = 3
        Me._CB_OutNo_3.Text = "第 4位"
        Me._CB_OutNo_3.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_2
        '
        Me._CB_OutNo_2.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_2, CType(2, Short))
        Me._CB_OutNo_2.Location = New System.Drawing.Point(256, 16)
        Me._CB_OutNo_2.Name = "_CB_OutNo_2"
        Me._CB_OutNo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_2.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_2.TabIndex = 2
        Me._CB_OutNo_2.Text = "第 3位"
        Me._CB_OutNo_2.UseVisualStyleBackColor = False
        '
        '_CB_OutNo_1
        '
        Me._CB_OutNo_1.BackColor = System.Drawing.SystemColors.Control
        Me._CB_OutNo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CB_OutNo_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_OutNo.SetIndex(Me._CB_OutNo_1, CType(1, Short))
        Me._CB_OutNo_1.Location = New System.Drawing.Point(128, 16)
        Me._CB_OutNo_1.Name = "_CB_OutNo_1"
        Me._CB_OutNo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CB_OutNo_1.Size = New System.Drawing.Size(65, 20)
        Me._CB_OutNo_1.TabIndex = 1
        Me._CB_OutNo_1.Text = "第 2位"
        Me._CB_OutNo_1.UseVisualStyleBackColor = False
        '
        '_S_OutputNo_31
        '
        Me._S_OutputNo_31.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_31.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_31, CType(31, Short))
        Me._S_OutputNo_31.Location = New System.Drawing.Point(456, 192)
        Me._S_OutputNo_31.Name = "_S_OutputNo_31"
        Me._S_OutputNo_31.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_31.TabIndex = 75
        Me._S_OutputNo_31.Text = "_S_OutputNo_31"
        '
        '_S_OutputNo_30
        '
        Me._S_OutputNo_30.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_30.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_30, CType(30, Short))
        Me._S_OutputNo_30.Location = New System.Drawing.Point(328, 192)
        Me._S_OutputNo_30.Name = "_S_OutputNo_30"
        Me._S_OutputNo_30.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_30.TabIndex = 76
        Me._S_OutputNo_30.Text = "_S_OutputNo_30"
        '
        '_S_OutputNo_29
        '
        Me._S_OutputNo_29.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_29.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_29, CType(29, Short))
        Me._S_OutputNo_29.Location = New System.Drawing.Point(200, 192)
        Me._S_OutputNo_29.Name = "_S_OutputNo_29"
        Me._S_OutputNo_29.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_29.TabIndex = 77
        Me._S_OutputNo_29.Text = "_S_OutputNo_29"
        '
        '_S_OutputNo_28
        '
        Me._S_OutputNo_28.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_28.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_28, CType(28, Short))
        Me._S_OutputNo_28.Location = New System.Drawing.Point(80, 192)
        Me._S_OutputNo_28.Name = "_S_OutputNo_28"
        Me._S_OutputNo_28.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_28.TabIndex = 78
        Me._S_OutputNo_28.Text = "_S_OutputNo_28"
        '
        '_S_OutputNo_27
        '
        Me._S_OutputNo_27.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_27.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_27, CType(27, Short))
        Me._S_OutputNo_27.Location = New System.Drawing.Point(456, 167)
        Me._S_OutputNo_27.Name = "_S_OutputNo_27"
        Me._S_OutputNo_27.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_27.TabIndex = 79
        Me._S_OutputNo_27.Text = "_S_OutputNo_27"
        '
        '_S_OutputNo_26
        '
        Me._S_OutputNo_26.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_26.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_26, CType(26, Short))
        Me._S_OutputNo_26.Location = New System.Drawing.Point(328, 167)
        Me._S_OutputNo_26.Name = "_S_OutputNo_26"
        Me._S_OutputNo_26.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_26.TabIndex = 80
        Me._S_OutputNo_26.Text = "_S_OutputNo_26"
        '
        '_S_OutputNo_25
        '
        Me._S_OutputNo_25.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_25.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_25, CType(25, Short))
        Me._S_OutputNo_25.Location = New System.Drawing.Point(200, 167)
        Me._S_OutputNo_25.Name = "_S_OutputNo_25"
        Me._S_OutputNo_25.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_25.TabIndex = 81
        Me._S_OutputNo_25.Text = "_S_OutputNo_25"
        '
        '_S_OutputNo_24
        '
        Me._S_OutputNo_24.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_24.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_24, CType(24, Short))
        Me._S_OutputNo_24.Location = New System.Drawing.Point(80, 167)
        Me._S_OutputNo_24.Name = "_S_OutputNo_24"
        Me._S_OutputNo_24.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_24.TabIndex = 82
        Me._S_OutputNo_24.Text = "_S_OutputNo_24"
        '
        '_S_OutputNo_23
        '
        Me._S_OutputNo_23.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_23.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_23, CType(23, Short))
        Me._S_OutputNo_23.Location = New System.Drawing.Point(456, 143)
        Me._S_OutputNo_23.Name = "_S_OutputNo_23"
        Me._S_OutputNo_23.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_23.TabIndex = 83
        Me._S_OutputNo_23.Text = "_S_OutputNo_23"
        '
        '_S_OutputNo_22
        '
        Me._S_OutputNo_22.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_22.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_22, CType(22, Short))
        Me._S_OutputNo_22.Location = New System.Drawing.Point(328, 143)
        Me._S_OutputNo_22.Name = "_S_OutputNo_22"
        Me._S_OutputNo_22.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_22.TabIndex = 84
        Me._S_OutputNo_22.Text = "_S_OutputNo_22"
        '
        '_S_OutputNo_21
        '
        Me._S_OutputNo_21.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_21.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_21, CType(21, Short))
        Me._S_OutputNo_21.Location = New System.Drawing.Point(200, 143)
        Me._S_OutputNo_21.Name = "_S_OutputNo_21"
        Me._S_OutputNo_21.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_21.TabIndex = 85
        Me._S_OutputNo_21.Text = "_S_OutputNo_21"
        '
        '_S_OutputNo_20
        '
        Me._S_OutputNo_20.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_20.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_20, CType(20, Short))
        Me._S_OutputNo_20.Location = New System.Drawing.Point(80, 143)
        Me._S_OutputNo_20.Name = "_S_OutputNo_20"
        Me._S_OutputNo_20.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_20.TabIndex = 86
        Me._S_OutputNo_20.Text = "_S_OutputNo_20"
        '
        '_S_OutputNo_19
        '
        Me._S_OutputNo_19.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_19.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_19, CType(19, Short))
        Me._S_OutputNo_19.Location = New System.Drawing.Point(456, 118)
        Me._S_OutputNo_19.Name = "_S_OutputNo_19"
        Me._S_OutputNo_19.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_19.TabIndex = 87
        Me._S_OutputNo_19.Text = "_S_OutputNo_19"
        '
        '_S_OutputNo_18
        '
        Me._S_OutputNo_18.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_18.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_18, CType(18, Short))
        Me._S_OutputNo_18.Location = New System.Drawing.Point(328, 118)
        Me._S_OutputNo_18.Name = "_S_OutputNo_18"
        Me._S_OutputNo_18.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_18.TabIndex = 88
        Me._S_OutputNo_18.Text = "_S_OutputNo_18"
        '
        '_S_OutputNo_17
        '
        Me._S_OutputNo_17.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_17.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_17, CType(17, Short))
        Me._S_OutputNo_17.Location = New System.Drawing.Point(200, 118)
        Me._S_OutputNo_17.Name = "_S_OutputNo_17"
        Me._S_OutputNo_17.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_17.TabIndex = 89
        Me._S_OutputNo_17.Text = "_S_OutputNo_17"
        '
        '_S_OutputNo_16
        '
        Me._S_OutputNo_16.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_16.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_16, CType(16, Short))
        Me._S_OutputNo_16.Location = New System.Drawing.Point(80, 118)
        Me._S_OutputNo_16.Name = "_S_OutputNo_16"
        Me._S_OutputNo_16.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_16.TabIndex = 90
        Me._S_OutputNo_16.Text = "_S_OutputNo_16"
        '
        '_S_OutputNo_8
        '
        Me._S_OutputNo_8.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_8.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_8, CType(8, Short))
        Me._S_OutputNo_8.Location = New System.Drawing.Point(80, 69)
        Me._S_OutputNo_8.Name = "_S_OutputNo_8"
        Me._S_OutputNo_8.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_8.TabIndex = 91
        Me._S_OutputNo_8.Text = "_S_OutputNo_8"
        '
        '_S_OutputNo_9
        '
        Me._S_OutputNo_9.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_9.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_9, CType(9, Short))
        Me._S_OutputNo_9.Location = New System.Drawing.Point(200, 69)
        Me._S_OutputNo_9.Name = "_S_OutputNo_9"
        Me._S_OutputNo_9.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_9.TabIndex = 92
        Me._S_OutputNo_9.Text = "_S_OutputNo_9"
        '
        '_S_OutputNo_10
        '
        Me._S_OutputNo_10.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_10.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_10, CType(10, Short))
        Me._S_OutputNo_10.Location = New System.Drawing.Point(328, 69)
        Me._S_OutputNo_10.Name = "_S_OutputNo_10"
        Me._S_OutputNo_10.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_10.TabIndex = 93
        Me._S_OutputNo_10.Text = "_S_OutputNo_10"
        '
        '_S_OutputNo_11
        '
        Me._S_OutputNo_11.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_11.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_11, CType(11, Short))
        Me._S_OutputNo_11.Location = New System.Drawing.Point(456, 69)
        Me._S_OutputNo_11.Name = "_S_OutputNo_11"
        Me._S_OutputNo_11.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_11.TabIndex = 94
        Me._S_OutputNo_11.Text = "_S_OutputNo_11"
        '
        '_S_OutputNo_0
        '
        Me._S_OutputNo_0.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_0.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_0, CType(0, Short))
        Me._S_OutputNo_0.Location = New System.Drawing.Point(80, 21)
        Me._S_OutputNo_0.Name = "_S_OutputNo_0"
        Me._S_OutputNo_0.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_0.TabIndex = 95
        Me._S_OutputNo_0.Text = "_S_OutputNo_0"
        '
        '_S_OutputNo_3
        '
        Me._S_OutputNo_3.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_3.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_3, CType(3, Short))
        Me._S_OutputNo_3.Location = New System.Drawing.Point(456, 21)
        Me._S_OutputNo_3.Name = "_S_OutputNo_3"
        Me._S_OutputNo_3.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_3.TabIndex = 96
        Me._S_OutputNo_3.Text = "_S_OutputNo_3"
        '
        '_S_OutputNo_15
        '
        Me._S_OutputNo_15.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_15.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_15, CType(15, Short))
        Me._S_OutputNo_15.Location = New System.Drawing.Point(456, 93)
        Me._S_OutputNo_15.Name = "_S_OutputNo_15"
        Me._S_OutputNo_15.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_15.TabIndex = 97
        Me._S_OutputNo_15.Text = "_S_OutputNo_15"
        '
        '_S_OutputNo_14
        '
        Me._S_OutputNo_14.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_14.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_14, CType(14, Short))
        Me._S_OutputNo_14.Location = New System.Drawing.Point(328, 93)
        Me._S_OutputNo_14.Name = "_S_OutputNo_14"
        Me._S_OutputNo_14.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_14.TabIndex = 98
        Me._S_OutputNo_14.Text = "_S_OutputNo_14"
        '
        '_S_OutputNo_13
        '
        Me._S_OutputNo_13.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_13.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_13, CType(13, Short))
        Me._S_OutputNo_13.Location = New System.Drawing.Point(200, 93)
        Me._S_OutputNo_13.Name = "_S_OutputNo_13"
        Me._S_OutputNo_13.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_13.TabIndex = 99
        Me._S_OutputNo_13.Text = "_S_OutputNo_13"
        '
        '_S_OutputNo_12
        '
        Me._S_OutputNo_12.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_12.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_12, CType(12, Short))
        Me._S_OutputNo_12.Location = New System.Drawing.Point(80, 93)
        Me._S_OutputNo_12.Name = "_S_OutputNo_12"
        Me._S_OutputNo_12.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_12.TabIndex = 100
        Me._S_OutputNo_12.Text = "_S_OutputNo_12"
        '
        '_S_OutputNo_7
        '
        Me._S_OutputNo_7.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_7.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_7, CType(7, Short))
        Me._S_OutputNo_7.Location = New System.Drawing.Point(456, 45)
        Me._S_OutputNo_7.Name = "_S_OutputNo_7"
        Me._S_OutputNo_7.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_7.TabIndex = 101
        Me._S_OutputNo_7.Text = "_S_OutputNo_7"
        '
        '_S_OutputNo_6
        '
        Me._S_OutputNo_6.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_6.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_6, CType(6, Short))
        Me._S_OutputNo_6.Location = New System.Drawing.Point(328, 45)
        Me._S_OutputNo_6.Name = "_S_OutputNo_6"
        Me._S_OutputNo_6.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_6.TabIndex = 102
        Me._S_OutputNo_6.Text = "_S_OutputNo_6"
        '
        '_S_OutputNo_5
        '
        Me._S_OutputNo_5.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_5.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_5, CType(5, Short))
        Me._S_OutputNo_5.Location = New System.Drawing.Point(200, 45)
        Me._S_OutputNo_5.Name = "_S_OutputNo_5"
        Me._S_OutputNo_5.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_5.TabIndex = 103
        Me._S_OutputNo_5.Text = "_S_OutputNo_5"
        '
        '_S_OutputNo_4
        '
        Me._S_OutputNo_4.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_4.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_4, CType(4, Short))
        Me._S_OutputNo_4.Location = New System.Drawing.Point(80, 45)
        Me._S_OutputNo_4.Name = "_S_OutputNo_4"
        Me._S_OutputNo_4.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_4.TabIndex = 104
        Me._S_OutputNo_4.Text = "_S_OutputNo_4"
        '
        '_S_OutputNo_2
        '
        Me._S_OutputNo_2.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_2.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_2, CType(2, Short))
        Me._S_OutputNo_2.Location = New System.Drawing.Point(328, 21)
        Me._S_OutputNo_2.Name = "_S_OutputNo_2"
        Me._S_OutputNo_2.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_2.TabIndex = 105
        Me._S_OutputNo_2.Text = "_S_OutputNo_2"
        '
        '_S_OutputNo_1
        '
        Me._S_OutputNo_1.BackColor = System.Drawing.Color.Red
        Me._S_OutputNo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._S_OutputNo_1.ForeColor = System.Drawing.Color.Black
        Me.S_OutputNo.SetIndex(Me._S_OutputNo_1, CType(1, Short))
        Me._S_OutputNo_1.Location = New System.Drawing.Point(200, 21)
        Me._S_OutputNo_1.Name = "_S_OutputNo_1"
        Me._S_OutputNo_1.Size = New System.Drawing.Size(17, 11)
        Me._S_OutputNo_1.TabIndex = 106
        Me._S_OutputNo_1.Text = "_S_OutputNo_1"
        '
        'IoFormControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(733, 510)
        Me.Controls.Add(Me.FrameInput)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.FrameOutPut)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "IoFormControl"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "I/O测试"
        Me.FrameInput.ResumeLayout(False)
        Me.FrameInput.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.FrameOutPut.ResumeLayout(False)
        CType(Me.CB_OutNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_InputNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_OutputNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
