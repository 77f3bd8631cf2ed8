' Shows the state of the 32 input and 32 output bits of an Enc7480 card and lets the user toggle
' each output by its button. Load sets the legend colours, initialises the library and records the
' card count in TotalCards, and only on success selects card 0 and sets IO_NUM to 32. Timer1 then
' repaints every input and output indicator on each tick from the live bit values. Each output
' button reads its bit and writes the opposite value. Closing the form shuts the library down only
' if Load found a card.
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class IoFormControl
	Inherits System.Windows.Forms.Form
	Dim m_Language As Short 'Defined language

    ''' <summary>
    ''' Number of bits polled per tick; it stays 0 until Load finds a card, so an early tick loops
    ''' over nothing.
    ''' </summary>
    Dim IO_NUM As Short
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Components are released only on an explicit Dispose, not when called from finalisation.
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
	Public WithEvents _S_InputNo_31 As System.Windows.Forms.Label
	Public WithEvents _Label2_31 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_30 As System.Windows.Forms.Label
	Public WithEvents _Label2_30 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_29 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_28 As System.Windows.Forms.Label
	Public WithEvents _Label2_29 As System.Windows.Forms.Label
	Public WithEvents _Label2_28 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_27 As System.Windows.Forms.Label
	Public WithEvents _Label2_27 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_26 As System.Windows.Forms.Label
	Public WithEvents _Label2_26 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_25 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_24 As System.Windows.Forms.Label
	Public WithEvents _Label2_25 As System.Windows.Forms.Label
	Public WithEvents _Label2_24 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_23 As System.Windows.Forms.Label
	Public WithEvents _Label2_23 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_22 As System.Windows.Forms.Label
	Public WithEvents _Label2_22 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_21 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_20 As System.Windows.Forms.Label
	Public WithEvents _Label2_21 As System.Windows.Forms.Label
	Public WithEvents _Label2_20 As System.Windows.Forms.Label
	Public WithEvents _S_InputNo_19 As System.Windows.Forms.Label
	Friend WithEvents _Label2_19 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_18 As System.Windows.Forms.Label
	Friend WithEvents _Label2_18 As System.Windows.Forms.Label
	Friend WithEvents _Label2_17 As System.Windows.Forms.Label
	Friend WithEvents _Label2_16 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_17 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_16 As System.Windows.Forms.Label
	Friend WithEvents _Label2_8 As System.Windows.Forms.Label
	Friend WithEvents _Label2_9 As System.Windows.Forms.Label
	Friend WithEvents _Label2_10 As System.Windows.Forms.Label
	Friend WithEvents _Label2_11 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_11 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_10 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_9 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_8 As System.Windows.Forms.Label
	Friend WithEvents _Label2_0 As System.Windows.Forms.Label
	Friend WithEvents _Label2_1 As System.Windows.Forms.Label
	Friend WithEvents _Label2_2 As System.Windows.Forms.Label
	Friend WithEvents _Label2_3 As System.Windows.Forms.Label
	Friend WithEvents _Label2_4 As System.Windows.Forms.Label
	Friend WithEvents _Label2_5 As System.Windows.Forms.Label
	Friend WithEvents _Label2_6 As System.Windows.Forms.Label
	Friend WithEvents _Label2_7 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_0 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_1 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_2 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_3 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_4 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_5 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_6 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_7 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_12 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_13 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_14 As System.Windows.Forms.Label
	Friend WithEvents _S_InputNo_15 As System.Windows.Forms.Label
	Friend WithEvents _Label2_15 As System.Windows.Forms.Label
	Friend WithEvents _Label2_14 As System.Windows.Forms.Label
	Friend WithEvents _Label2_13 As System.Windows.Forms.Label
	Friend WithEvents _Label2_12 As System.Windows.Forms.Label
	Friend WithEvents FrameInput As System.Windows.Forms.GroupBox
	''' <summary>
	''' The Shape labels double as a colour legend: Load paints them, and the Timer reads Shape1 and
	''' Shape2 back as the off and on colours, so recolouring those two in Load recolours every
	''' indicator.
	''' </summary>
	Friend WithEvents Shape6 As System.Windows.Forms.Label
	Friend WithEvents Shape4 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Shape5 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Shape1 As System.Windows.Forms.Label
	Friend WithEvents Shape2 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Frame4 As System.Windows.Forms.Panel
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents _CB_OutNo_28 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_29 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_30 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_31 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_24 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_25 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_26 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_27 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_20 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_21 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_22 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_23 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_16 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_17 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_18 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_19 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_8 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_9 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_10 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_11 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_0 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_15 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_14 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_13 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_12 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_7 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_6 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_5 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_4 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_3 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_2 As System.Windows.Forms.Button
	Friend WithEvents _CB_OutNo_1 As System.Windows.Forms.Button
	Friend WithEvents _S_OutputNo_31 As System.Windows.Forms.Label
	Friend WithEvents _S_OutputNo_30 As System.Windows.Forms.Label
	Friend WithEvents _S_OutputNo_29 As System.Windows.Forms.Label
	Friend WithEvents _S_OutputNo_28 As System.Windows.Forms.Label

#End Region

	''' <summary>
	''' Legend colours are set before initialisation so the legend shows even when no card is
	''' present.
	''' </summary>
	Private Sub IoFormControl_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Shape1.BackColor = System.Drawing.Color.Gray
		Shape2.BackColor = System.Drawing.Color.Lime
		Shape5.BackColor = System.Drawing.Color.Red
		Shape6.BackColor = System.Drawing.Color.Red
		Shape4.BackColor = System.Drawing.Color.Yellow
		' TotalCards is read again in FormClosed to decide whether the library must be closed.
		TotalCards = Enc7480_Init()
		' With no card, polling and the output frame are disabled and Load returns before IO_NUM
		' and UseCard are set.
		If TotalCards = 0 Then
			Timer1.Enabled = False
			FrameOutPut.Enabled = False
			MsgBox("初始化失败：没有找到控制卡！", MsgBoxStyle.Critical)
			Exit Sub
		End If
		' All reads address the first card, index 0.
		UseCard = 0
		' Bits 0 to 31 are polled, one per indicator on each side.
		IO_NUM = 32
	End Sub

	''' <summary>
	''' Each tick reads every input and output bit anew rather than caching, so outputs changed
	''' elsewhere also show up.
	''' </summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		Dim i As Short
		For i = 0 To IO_NUM - 1
			' A bit value of 0 paints the indicator with Shape1's colour (gray), and any other
			' value with Shape2's (lime). IIf is a function, so both colour arguments are
			' evaluated each time.
			S_InputNo(i).BackColor = IIf(Enc7480_Read_InBit(UseCard, i) = 0, Shape1.BackColor, Shape2.BackColor)
			S_OutputNo(i).BackColor = IIf(Enc7480_Read_OutBit(UseCard, i) = 0, Shape1.BackColor, Shape2.BackColor)
		Next i
	End Sub

	''' <summary>
	''' Toggles one output: the button's index in the CB_OutNo array is the bit number.
	''' </summary>
	Private Sub CB_OutNo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CB_OutNo.Click
		Dim Index As Short = CB_OutNo.GetIndex(eventSender)
		' The current bit is read from UseCard and its opposite is written, so a bit reading 1 is
		' written 0 and a bit reading 0 is written 1. The new state appears on the next timer
		' tick, not here.
		Enc7480_Write_OutBit(Index, IIf(Enc7480_Read_OutBit(UseCard, Index) = 0, 1, 0))
	End Sub

	''' <summary>
	''' Enc7480_Close is called only when Init reported at least one card, so it is always paired
	''' with a successful Init.
	''' </summary>
	Private Sub IoFormControl_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		If TotalCards > 0 Then Enc7480_Close()
	End Sub
End Class
