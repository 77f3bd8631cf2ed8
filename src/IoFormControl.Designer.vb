Partial Friend Class IoFormControl
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents _S_OutputNo_27 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_26 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_25 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_24 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_23 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_22 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_21 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_20 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_19 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_18 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_17 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_16 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_8 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_9 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_10 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_11 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_0 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_3 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_15 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_14 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_13 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_12 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_7 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_6 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_5 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_4 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_2 As System.Windows.Forms.Label
	Public WithEvents _S_OutputNo_1 As System.Windows.Forms.Label
	Public WithEvents FrameOutPut As System.Windows.Forms.GroupBox
	Public WithEvents CB_OutNo As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents S_InputNo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents S_OutputNo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region 
End Class
