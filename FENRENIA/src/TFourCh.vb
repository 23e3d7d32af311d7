' Wraps one HID device interface that carries four input data values and one output command value,
' each held as a TOneHidVar both in its own field and in the Variable array. BindVars attaches the
' class to the most recently opened interface of a HID agent control, checks the vendor ID, binds
' every variable and records the input and output report indices. ReadInputRptA and
' WriteOutputRptB move data through the agent using those indices, while HidClosed and ReBind
' clear and rebuild them. BindVars must run first because it stores the agent that every read,
' write and rebind uses.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Friend Class TFourCh


	''' <summary>
	''' Number of variables walked by every loop; they cover slots 0 to 4.
	''' </summary>
	Private Const NUM_OF_VARS As Short = 5
	Private Const DATA1_NAME As String = "Data1"
	''' <summary>
	''' All five variables share usage page 1 and differ only by usage: 30h to 33h for the data
	''' values, 3Eh for the command.
	''' </summary>
	Private Const DATA1_USG_PG As Integer = &H1
	Private Const DATA1_USG As Integer = &H30
	''' <summary>
	''' Report type 0 is the input report and 1 the output report, matching the cases in UnBindRpt.
	''' </summary>
	Private Const DATA1_RPT_TYPE As Short = 0
	Private Const DATA1_IDENTITY As Short = 1

	Private Const DATA2_NAME As String = "Data2"
	Private Const DATA2_USG_PG As Integer = &H1
	Private Const DATA2_USG As Integer = &H31
	Private Const DATA2_RPT_TYPE As Short = 0
	Private Const DATA2_IDENTITY As Short = 1

	Private Const DATA3_NAME As String = "Data3"
	Private Const DATA3_USG_PG As Integer = &H1
	Private Const DATA3_USG As Integer = &H32
	Private Const DATA3_RPT_TYPE As Short = 0
	Private Const DATA3_IDENTITY As Short = 1

	Private Const DATA4_NAME As String = "Data4"
	Private Const DATA4_USG_PG As Integer = &H1
	Private Const DATA4_USG As Integer = &H33
	Private Const DATA4_RPT_TYPE As Short = 0
	Private Const DATA4_IDENTITY As Short = 1

	Private Const COMMAND1_NAME As String = "Command1"
	Private Const COMMAND1_USG_PG As Integer = &H1
	Private Const COMMAND1_USG As Integer = &H3E
	Private Const COMMAND1_RPT_TYPE As Short = 1
	Private Const COMMAND1_IDENTITY As Short = 1

'local class varibles


	Private mlClassDebugID As Integer

	Public Event OnReportArrival(ByRef Sender As Object, ByRef RptIndexInIntf As Integer, ByRef AllRptIndex As Integer)
	Public Event OnCloseHidInterface(ByRef Sender As Object, ByRef NumStillOpen As Integer, ByRef IntfName As String, ByRef AHidHandle As Integer)

'****************************************************
'**start of HID intf handle mgt & var finding

	Private FIsStarted As Boolean
	Private HIDagent As AxHIDagentXControl1.AxHIDagentX
	Private FDeviceIdentity As Integer
	''' <summary>
	''' Declared with upper bound NUM_OF_VARS, so slot 5 exists but is never filled and stays
	''' Nothing; loops stop at NUM_OF_VARS - 1 to avoid it.
	''' </summary>
	Private Variable(NUM_OF_VARS) As TOneHidVar
	Private FData1 As New TOneHidVar
	Private FData2 As New TOneHidVar
	Private FData3 As New TOneHidVar
	Private FData4 As New TOneHidVar
	Private FCommand1 As New TOneHidVar
	''' <summary>
	''' Report numbers in the agent for the input and output report; -1 means not bound, and the
	''' read and write methods then do nothing.
	''' </summary>
	Private FInputRptA_Index As Integer
	Private FOutputRptB_Index As Integer


	''' <summary>
	''' Builds each variable from its constants and places it in the array slot that the property
	''' setters later overwrite, so field and slot always refer to the same object.
	''' </summary>
	Private Sub Class_Initialize_Renamed()
		FIsStarted = False
		FDeviceIdentity = 0
		FInputRptA_Index = -1
		FOutputRptB_Index = -1

		FData1.DoCreate(DATA1_RPT_TYPE, DATA1_IDENTITY, DATA1_USG, DATA1_USG_PG, DATA1_NAME)
		Variable(0) = FData1
		FData2.DoCreate(DATA2_RPT_TYPE, DATA2_IDENTITY, DATA2_USG, DATA2_USG_PG, DATA2_NAME)
		Variable(1) = FData2
		FData3.DoCreate(DATA3_RPT_TYPE, DATA3_IDENTITY, DATA3_USG, DATA3_USG_PG, DATA3_NAME)
		Variable(2) = FData3
		FData4.DoCreate(DATA4_RPT_TYPE, DATA4_IDENTITY, DATA4_USG, DATA4_USG_PG, DATA4_NAME)
		Variable(3) = FData4
		FCommand1.DoCreate(COMMAND1_RPT_TYPE, COMMAND1_IDENTITY, COMMAND1_USG, COMMAND1_USG_PG, COMMAND1_NAME)
		Variable(4) = FCommand1


		mlClassDebugID = modClassIDGenerator.GetNextClassDebugID()
	End Sub

	Public Sub New()
		MyBase.New()
		Class_Initialize_Renamed()
	End Sub

	Protected Overrides Sub Finalize()
		Class_Terminate_Renamed()
		MyBase.Finalize()
	End Sub

	Private Sub Class_Terminate_Renamed()
	End Sub

	Public ReadOnly Property ClassDebugID() As Object
		Get
			ClassDebugID = mlClassDebugID
		End Get
	End Property


	Public Sub HidClosed(ByRef Sender As Object, ByRef NumStillOpen As Integer, ByRef AName As String, ByRef AHidHandle As Integer)
		Dim i As Short
		Dim LocalVar As TOneHidVar

		' Checks every variable rather than stopping at the first, since several variables can
		' share the handle of one interface.
		For i = 0 To NUM_OF_VARS - 1
			'find out if any of bound one match the closed handle
			LocalVar = Variable(i)
			If LocalVar.HidHandle() = AHidHandle Then
				'yes, unbind it
				UnBindRpt(LocalVar)
				LocalVar.UnBind()
			End If
		Next i

	End Sub

	Public Sub HidRptArrived(ByRef Sender As Object, ByRef RptIndexInIntf As Integer, ByRef AllRptIndex As Integer)
	End Sub

	Private Sub TriggerReportArrivalEvent(ByRef RptIndexInIntf As Integer, ByRef AllRptIndex As Integer)
		RaiseEvent OnReportArrival(Me, RptIndexInIntf, AllRptIndex)
	End Sub

	Private Sub TriggerCloseHidInterfaceEvent(ByRef NumStillOpen As Integer, ByRef AName As String, ByRef HidHandle As Integer)
	End Sub

	''' <summary>
	''' Returns -1 when the device does not match; otherwise the number of variables that are still
	''' unbound after binding, so 0 means all five bound.
	''' </summary>
	Public Function BindVars(ByRef AHIDagent As Object) As Integer
		Dim i As Integer

		FIsStarted = True
		' Stored for later calls: the read, write and rebind methods all use this agent.
		HIDagent = CType(AHIDagent, AxHIDagentXControl1.AxHIDagentX)

		'always finds the last opened (active) interface
		HIDagent.SelectOpenedIntf(HIDagent.OpenedIntfCount() - 1)

		'check the currently open hid intf for the specific VID PID manu name and prod name etc.
		'if unmatched, skip the interface right away
		'if matched; then bind the variables and bind the events too
		i = -1
		If DeviceIsMatched() Then
			i = BindAllVars()
			BindAllReports()
		End If
		BindVars = i
	End Function

	''' <summary>
	''' Drops every binding and binds again against the agent stored by BindVars; the argument is
	''' not read, so BindVars must have run first.
	''' </summary>
	Public Function ReBind(ByRef AHIDagent As Object) As Integer
		Dim i As Integer
		Dim LocalVar As TOneHidVar

		For i = 0 To NUM_OF_VARS - 1
			LocalVar = Variable(i)
			UnBindRpt(LocalVar)
			LocalVar.UnBind()
		Next i

		ReBind = BindAllVars()
		BindAllReports()
		BindEvents()
	End Function

	Public Sub BindEvents()
	End Sub

	Public Sub Shutdown()
		If FIsStarted Then
			FIsStarted = False
		End If
	End Sub

	Public Function ReadInputRptA() As Boolean
		Dim TmpBool As Boolean

		TmpBool = False
		' Selects the report number in the agent before reading, because ReadAndUnpackRpt works on
		' the current report.
		If FInputRptA_Index >= 0 Then
			HIDagent.SetCurrentRptNum(FInputRptA_Index)
			TmpBool = HIDagent.ReadAndUnpackRpt()
		End If
		ReadInputRptA = TmpBool
	End Function

	Public Function WriteOutputRptB() As Boolean
		Dim TmpBool As Boolean

		TmpBool = False
		If FOutputRptB_Index >= 0 Then
			HIDagent.SetCurrentRptNum(FOutputRptB_Index)
			TmpBool = HIDagent.PackAndSendRpt()
		End If
		WriteOutputRptB = TmpBool
	End Function

	''' <summary>
	''' Starts at True and combines each report with And, so any failed read makes the result False.
	''' </summary>
	Public Function ReadAllReports() As Boolean
		Dim TmpBool As Boolean

		TmpBool = True
		TmpBool = TmpBool And ReadInputRptA()
		ReadAllReports = TmpBool
	End Function

	Public Function WriteAllReports() As Boolean
		Dim TmpBool As Boolean

		TmpBool = True
		TmpBool = TmpBool And WriteOutputRptB()
		WriteAllReports = TmpBool
	End Function

	''' <summary>
	''' And binds tighter than Or, so a variable is left out when it is bound, or when its identity
	''' differs from the device's and is not 3. Example: before binding, FDeviceIdentity is 0 and
	''' every identity is 1, so all five are left out and the result is 0.
	''' </summary>
	Public Function UnboundVarCount() As Integer
		Dim i As Integer
		Dim j As Short

		i = NUM_OF_VARS

		For j = 0 To NUM_OF_VARS - 1
			If Variable(j).IsBound() Or (Variable(j).VarIdentity <> FDeviceIdentity) And (Variable(j).VarIdentity <> 3) Then
				i = i - 1
			End If
		Next j
		UnboundVarCount = i
	End Function

	''' <summary>
	''' Counts the variables that belong to this device, meaning those whose identity equals
	''' DeviceIdentity or is 3.
	''' </summary>
	Public Function VariableCount() As Integer
		Dim i As Integer
		Dim j As Short

		i = NUM_OF_VARS

		For j = 0 To NUM_OF_VARS - 1
			If (Variable(j).VarIdentity <> DeviceIdentity) And (Variable(j).VarIdentity <> 3) Then
				i = i - 1
			End If
		Next j
		VariableCount = i
	End Function

	''' <summary>
	''' Linear search by VarIndex that stops at the first match and returns Nothing when none of the
	''' five matches.
	''' </summary>
	Private Function FindVar(ByRef AVarIndex As Integer) As TOneHidVar
		Dim LocalVar As TOneHidVar
		Dim Var As TOneHidVar
		Dim tmpBool As Boolean
		Dim i As Short

		'note: it's slow here... need to test for speed. maybe faster by 10 or 20% if employs a model to check only possible
		'array element varidx... but then the logic will be so critical once change one element, all need changing too. 
		Var = Nothing
		tmpBool = False
		i = 0
		Do
			LocalVar = Variable(i)
			tmpBool = (AVarIndex = LocalVar.VarIndex())
			If tmpBool Then
				Var = LocalVar
			End If
			i = i + 1
		Loop Until tmpBool Or (i >= NUM_OF_VARS)
		FindVar = Var
	End Function

	Private Function DeviceIsMatched() As Boolean
		On Error GoTo LocalErr
		DeviceIsMatched = True
		' With Option Strict Off, True And 1 gives a non-zero value and the vendor ID is compared;
		' True And 0 gives zero, so the lines after it leave the result unchanged.
		If DeviceIsMatched And 1 Then DeviceIsMatched = (HIDagent.CurrentIntf_VID() = &H19A1)
		If DeviceIsMatched And 0 Then DeviceIsMatched = (HIDagent.CurrentIntf_PID() = &H1001)
		If DeviceIsMatched And 0 Then DeviceIsMatched = (HIDagent.CurrentIntf_Mfr() = "Educational Technologies")
		If DeviceIsMatched And 0 Then DeviceIsMatched = (HIDagent.CurrentIntf_Prod() = "Inquisitor USB")
		If DeviceIsMatched And 0 Then DeviceIsMatched = (HIDagent.CurrentIntf_Version() = 1)
		If DeviceIsMatched And 0 Then DeviceIsMatched = (HIDagent.CurrentIntf_Serial() = "")

Exit Function
LocalErr: 
		RaiseError(9999, "TFourCh:DeviceIsMatched Method")
	End Function

	''' <summary>
	''' True when no device variable is left bound; with no device identity yet both counts are 0,
	''' so the result is True.
	''' </summary>
	Public Function IsAllUnbound() As Boolean
		IsAllUnbound = (VariableCount() = UnboundVarCount())
	End Function

	''' <summary>
	''' Stops at the first variable whose handle equals the argument.
	''' </summary>
	Public Function HasHandle(ByRef AHidHandle As Integer) As Boolean
		Dim LocalVar As TOneHidVar
		Dim tmpBool As Boolean
		Dim j As Short

		tmpBool = False
		j = 0
		Do
			LocalVar = Variable(j)
			tmpBool = (LocalVar.HidHandle() = AHidHandle)
			j = j + 1
		Loop Until tmpBool Or (j >= NUM_OF_VARS)
		HasHandle = tmpBool
	End Function

	''' <summary>
	''' Variables already bound count as bound without being bound again, so calling this twice does
	''' not rebind them.
	''' </summary>
	Private Function BindAllVars() As Integer
		Dim LocalVar As TOneHidVar
		Dim j As Short
		Dim UnBoundCount As Integer

		UnBoundCount = NUM_OF_VARS
		For j = 0 To NUM_OF_VARS - 1
			LocalVar = Variable(j)

			If LocalVar.IsBound() Then
				UnBoundCount = UnBoundCount - 1
			Else
				If LocalVar.Bind(HIDagent) Then
					UnBoundCount = UnBoundCount - 1
					'get the device id if it is a dev var -> use the common.ctl userVarType constant
					If (FDeviceIdentity = 0) And (LocalVar.VarIdentity <> 3) Then FDeviceIdentity = LocalVar.VarIdentity
				End If
			End If
		Next j

		BindAllVars = UnBoundCount
	End Function

	''' <summary>
	''' Data4 stands for the input report that all four data values share, and Command1 for the
	''' output report; a negative index leaves the stored value as it was.
	''' </summary>
	Private Sub BindAllReports()
		Dim i As Integer

		i = Data4.RptIndex()
		If (i >= 0) Then FInputRptA_Index = i
		i = Command1.RptIndex()
		If (i >= 0) Then FOutputRptB_Index = i
	End Sub




	''' <summary>
	''' Clears a stored report index only when it equals this variable's report index, so a variable
	''' from another report leaves it alone.
	''' </summary>
	Public Sub UnBindRpt(ByRef AVar As TOneHidVar)
		Dim RptIndex As Integer

		RptIndex = AVar.RptIndex()
		Select Case AVar.RptType() 'we don't care the feature report
			Case 0
				If (FInputRptA_Index = RptIndex) Then
					FInputRptA_Index = -1
				End If
			Case 1
				If (FOutputRptB_Index = RptIndex) Then
					FOutputRptB_Index = -1
				End If
			Case 2
				'do nothing is ok
		End Select
	End Sub

	Public ReadOnly Property DeviceIdentity() As Integer
		Get
			DeviceIdentity = FDeviceIdentity
		End Get
	End Property

	Public Property Data1() As TOneHidVar
		Get
			On Error GoTo LocalErr
			Data1 = FData1
			Exit Property
LocalErr: 
			RaiseError(9999, "TFourCh:Data1 Property Get")
		End Get
		Set(ByVal Value As TOneHidVar)
			' Updates the array slot too, so the loops that walk Variable see the new object.
			On Error GoTo LocalErr
			FData1 = Value
			Variable(0) = FData1
			Exit Property
LocalErr: 
			RaiseError(9999, "TFourCh:Data1 Property Set")
		End Set
	End Property

	Public Property Data2() As TOneHidVar
		Get
			On Error GoTo LocalErr
			Data2 = FData2
			Exit Property
LocalErr: 
			RaiseError(9999, "TFourCh:Data2 Property Get")
		End Get
		Set(ByVal Value As TOneHidVar)
			On Error GoTo LocalErr
			FData2 = Value
			Variable(1) = FData2
			Exit Property
LocalErr: 
			RaiseError(9999, "TFourCh:Data2 Property Set")
		End Set
	End Property

	Public Property Data3() As TOneHidVar
		Get
			On Error GoTo LocalErr
			Data3 = FData3
			Exit Property
LocalErr: 
			RaiseError(9999, "TFourCh:Data3 Property Get")
		End Get
		Set(ByVal Value As TOneHidVar)
			On Error GoTo LocalErr
			FData3 = Value
			Variable(2) = FData3
			Exit Property
LocalErr: 
			RaiseError(9999, "TFourCh:Data3 Property Set")
		End Set
	End Property

	Public Property Data4() As TOneHidVar
		Get
			On Error GoTo LocalErr
			Data4 = FData4
			Exit Property
LocalErr: 
			RaiseError(9999, "TFourCh:Data4 Property Get")
		End Get
		Set(ByVal Value As TOneHidVar)
			On Error GoTo LocalErr
			FData4 = Value
			Variable(3) = FData4
			Exit Property
LocalErr: 
			RaiseError(9999, "TFourCh:Data4 Property Set")
		End Set
	End Property

	Public Property Command1() As TOneHidVar
		Get
			On Error GoTo LocalErr
			Command1 = FCommand1
			Exit Property
LocalErr: 
			RaiseError(9999, "TFourCh:Command1 Property Get")
		End Get
		Set(ByVal Value As TOneHidVar)
			On Error GoTo LocalErr
			FCommand1 = Value
			Variable(4) = FCommand1
			Exit Property
LocalErr: 
			RaiseError(9999, "TFourCh:Command1 Property Set")
		End Set
	End Property


End Class
