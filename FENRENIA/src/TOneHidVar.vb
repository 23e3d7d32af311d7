Option Strict Off
Option Explicit On
''' <summary>
''' One report variable of a team module (Data1 to Data4 or Command1), found on the HID agent by
''' usage page, usage and report type, and read or written through its variable index.
''' </summary>
Friend Class TOneHidVar

	Private FRptType As Short
	Private FIdentity As Short
	Private FUsage As Integer
	Private FUsagePage As Integer
	Private HIDagent As Object
	Private FVarIndex As Integer = -1
	Private FRptIndex As Integer = -1
	Private FHidHandle As Integer = -1

	Public Sub DoCreate(ByVal RptType As Short, ByVal Identity As Short, ByVal Usage As Integer, ByVal UsagePage As Integer, ByVal Name As String)
		FRptType = RptType
		FIdentity = Identity
		FUsage = Usage
		FUsagePage = UsagePage
	End Sub

	''' <summary>
	''' Looks for the variable in the agent's current interface; True when it was found.
	''' </summary>
	Public Function Bind(ByRef AHIDagent As Object) As Boolean
		Dim i As Integer

		i = AHIDagent.FindAVar(FUsagePage, FUsage, FRptType, False)
		If i < 0 Then Return False
		HIDagent = AHIDagent
		FVarIndex = i
		FRptIndex = AHIDagent.FindRptIndex(i)
		FHidHandle = AHIDagent.CurrentIntf_Handle()
		Bind = True
	End Function

	Public Sub UnBind()
		HIDagent = Nothing
		FVarIndex = -1
		FRptIndex = -1
		FHidHandle = -1
	End Sub

	Public Function IsBound() As Boolean
		IsBound = FVarIndex >= 0
	End Function

	Public Function HidHandle() As Integer
		HidHandle = FHidHandle
	End Function

	Public Function VarIndex() As Integer
		VarIndex = FVarIndex
	End Function

	Public Function RptIndex() As Integer
		RptIndex = FRptIndex
	End Function

	Public Function RptType() As Integer
		RptType = FRptType
	End Function

	Public ReadOnly Property VarIdentity() As Integer
		Get
			VarIdentity = FIdentity
		End Get
	End Property

	Public Property UnScaledValue() As Integer
		Get
			UnScaledValue = HIDagent.GetUnscaledValue(FVarIndex)
		End Get
		Set(ByVal Value As Integer)
			HIDagent.SetUnscaledValue(FVarIndex, Value)
		End Set
	End Property
End Class
