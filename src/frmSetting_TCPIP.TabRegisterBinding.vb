' Binds the form's AdvancedHMI labels to PLC register addresses, one group of labels per
' configuration tab. Each group method takes a condition string. When it is exactly "Scan", most
' groups give each label in their array a sequential 4xxxx address, starting where an earlier
' block ended. Any other value writes a placeholder such as "0", "N1" or "" instead.
' ApplyConfigurationByName maps a tab's configuration name to its group and always passes "Reset",
' so that path only clears bindings.
Imports System.Management
Imports AdvancedHMIDrivers
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Utilities
Imports System.Data.SqlClient
Imports System.Threading.Thread
Imports System.Net.NetworkInformation

Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Names outside "Configuration01" to "Configuration14" match no Case and do nothing. Condition
	''' is never written by any method shown, so passing a literal ByRef has no effect on the
	''' caller.
	''' </summary>
	Private Sub ApplyConfigurationByName(e As String)
		Select Case e
			Case "Configuration01"
				ScanSystemConfiguration("Reset")
			Case "Configuration02"
				CommunicationConfiguration("Reset")
			Case "Configuration03"
				DNPConfiguration("Reset")
			Case "Configuration04"
				DI_AITabel("Reset")
			Case "Configuration05"
				IECConfiguration("Reset")
			Case "Configuration06"
				ModBusConfiguration("Reset")
			Case "Configuration07"
				LEDConfiguration("Reset")
			Case "Configuration08"
				FaultDetectionConfiguration("Reset")
			Case "Configuration09"
				LocalI_OConfiguration("Reset")
			Case "Configuration10"
				RemotI_OConfiguration("Reset")
			Case "Configuration11"
				DoubleBitsConfiguration("Reset")
			Case "Configuration12"
				DeadBandConfiguration("Reset")
			Case "Configuration13"
				AIScalingFactorConfiguration("Reset")
			Case "Configuration14"
				LocalI_OMappingConfiguration("Reset")
		End Select
	End Sub

    Public Sub ScanSystemConfiguration(ByRef Condition As String)
		' A label's position in this array fixes its register: element i gets 40000 + i + 1. The
		' 16 labels therefore cover 40001 to 40016, and reordering the list remaps them.
		Dim lblScanConfiguration() As AdvancedHMIControls.BasicLabel = {lblDefaultConfiguration,
																	   lbPasswordLevel1, lbPasswordLevel2, lbCompactIEDModell, lbFrimwareVersion, lbMaximumDigitalInputs,
																	   BasicLabel6, BasicLabel5, BasicLabel3, BasicLabel1, BasicLabel4,
																	   lbSettingsGroup, lbConfigurationReserved2, lbConfigurationReserved3, lbConfigurationReserved4, lbConfigurationReserved5}
		Dim intAddress As Integer
		' The comparison is exact and case-sensitive, so "scan" or "Reset" both take the Else
		' branch.
		If Condition = "Scan" Then
			For i As Integer = 0 To lblScanConfiguration.Length - 1
				Dim intPLCAddress As Integer = 40000 + i + 1
				' intAddress is an Integer, so the string from ToString is converted back to the
				' same number here before being stored in PLCAddressValue.
				intAddress = intPLCAddress.ToString
				lblScanConfiguration(i).PLCAddressValue = intAddress
			Next
		Else
			For i As Integer = 0 To lblScanConfiguration.Length - 1
				' On reset, every label in the array receives the placeholder "0".
				lblScanConfiguration(i).PLCAddressValue = "0"
			Next
		End If
    End Sub
	Public Sub CommunicationConfiguration(ByRef Condition As String)
		' These 45 labels continue directly after the 16 labels of ScanSystemConfiguration.
		Dim lblCommunicationConfiguration() As AdvancedHMIControls.BasicLabel = {BasicLabel8, BasicLabel9, BasicLabel10, BasicLabel11, BasicLabel20, BasicLabel12, BasicLabel13,
																			  BasicLabel18, BasicLabel19, BasicLabel17, BasicLabel16, BasicLabel7, BasicLabel14,
																	   BasicLabel21, BasicLabel22, BasicLabel23, BasicLabel24, BasicLabel25, BasicLabel26, lblLanIP0, lblLanIP1,
																	   lblLanIP2, lblLanIP3, BasicLabel34, BasicLabel33, BasicLabel32, BasicLabel27, BasicLabel38, BasicLabel37, BasicLabel36, BasicLabel35, BasicLabel43, BasicLabel39, BasicLabel41, BasicLabel42,
																	   lblCommunicationReserved1, lblCommunicationReserved2, lblCommunicationReserved3, lblCommunicationReserved4, lblCommunicationReserved5, lblCommunicationReserved6, lblCommunicationReserved7, lblCommunicationReserved8, lblCommunicationReserved9, lblCommunicationReserved10}
		Dim intAddress As Integer
		If Condition = "Scan" Then
			For i As Integer = 0 To lblCommunicationConfiguration.Length - 1
				' The offset 16 skips the first block. For example, i = 0 gives 40017 and i = 44
				' gives 40061.
				Dim intPLCAddress As Integer = 40000 + 16 + i + 1
				intAddress = intPLCAddress.ToString
				lblCommunicationConfiguration(i).PLCAddressValue = intAddress
			Next
		Else
			For i As Integer = 0 To lblCommunicationConfiguration.Length - 1
				lblCommunicationConfiguration(i).PLCAddressValue = "0"
			Next
		End If
	End Sub
	Public Sub DNPConfiguration(ByRef Condition As String)
		' These 24 labels follow the communication block directly, taking 40062 (61 + 0 + 1)
		' through 40085.
		Dim lblDNPConfiguration() As AdvancedHMIControls.BasicLabel = {lblDNPMasterAddress, lblDNPSlaveAddress, lblDNPUsePort, lblDNPDLLRetry, lblDNPDLLConfirm, lblDNPDLLTimeout, lblDNPUnsolicitedRetry, lblDNPALTimeout, BasicLabel47, BasicLabel46, lblDNPUnsolicitedEventsDelay, lblDNPSelectTimeout, lblDNPFragmentSize, lblDNPLinkStatusPeriod, lblDNPAnalogInputDefaultVariation, lblDNPReserved2, lblDNPReserved3, lblDNPReserved4, lblDNPReserved5, lblDNPReserved6, lblDNPReserved7, lblDNPReserved8, lblDNPReserved9, lblDNPReserved10}
		Dim intAddress As Integer
		If Condition = "Scan" Then
			For i As Integer = 0 To lblDNPConfiguration.Length - 1
				Dim intPLCAddress As Integer = 40000 + 61 + i + 1
				intAddress = intPLCAddress.ToString
				lblDNPConfiguration(i).PLCAddressValue = intAddress
			Next
		Else
			For i As Integer = 0 To lblDNPConfiguration.Length - 1
				lblDNPConfiguration(i).PLCAddressValue = "0"
			Next
		End If
	End Sub
	Public Sub IECConfiguration(ByRef Condition As String)
		Dim lblIECConfiguration() As AdvancedHMIControls.BasicLabel = {lblIECLinkAddressSize, lblIECSlaveAddress, lblIEC_COA, lblIECCOASize, lblIECIOASize, lblIECCOTSize, lblUnstructured, lblConfirmationMode, lblIECSelectTimeout, lblIECBalanced, lblIECMaximumAllowableDelayinCommand, lblIECCyclicTransmissionPeriod, lblIECClockValidPeriod, lblIECConfirmTimeout, lblIECMaxRetries, lblIECRxFrameTimeout, lblIECSelectRequired, lblIECMAXASDUSize, lblIEC101UsePort, BasicLabel68, BasicLabel67, BasicLabel61}
		Dim intAddress As Integer
		If Condition = "Scan" Then
			For i As Integer = 0 To lblIECConfiguration.Length - 1
				' These 22 labels take 40239 through 40260.
				Dim intPLCAddress As Integer = 40000 + 238 + i + 1
				intAddress = intPLCAddress.ToString
				lblIECConfiguration(i).PLCAddressValue = intAddress
			Next
		Else
			For i As Integer = 0 To lblIECConfiguration.Length - 1
				lblIECConfiguration(i).PLCAddressValue = "0"
			Next
		End If
	End Sub
	Public Sub ModBusConfiguration(ByRef Condition As String)
		Dim lblModBusConfiguration() As AdvancedHMIControls.BasicLabel = {lblAddress, lblMaximumDI, lblMaximumDO, lblMaximumAI, lblMaximumAO, lblAIDeadband1, lblAIDeadband2, lblFunctionCodeForReadingAI, lblRegisterTypeForReadingAI}

		' These four fixed addresses are assigned before the branch, so they are set on both
		' paths. On reset they are overwritten with "" further down.
		lblModbusMode.PLCAddressValue = "I-M0268"
		lblMBAddressforCOM1.PLCAddressValue = "I-M0269"
		lblMBAddressforCOM3.PLCAddressValue = "I-M0270"
		lblMBSelectTimeout.PLCAddressValue = "I-M0271"
		Dim intAddress As Integer
		If Condition = "Scan" Then
			For i As Integer = 0 To lblModBusConfiguration.Length - 1
				' The nine labels take 40262 through 40270, so 40261 falls between the end of the
				' IEC block and this one.
				Dim intPLCAddress As Integer = 40000 + 261 + i + 1
				intAddress = intPLCAddress.ToString
				lblModBusConfiguration(i).PLCAddressValue = intAddress
			Next
		Else
			For i As Integer = 0 To lblModBusConfiguration.Length - 1
				' Modbus labels are reset to "N1" rather than "0". The four fixed labels are
				' cleared on every pass, which gives the same result as clearing them once.
				lblModBusConfiguration(i).PLCAddressValue = "N1"
				lblModbusMode.PLCAddressValue = ""
				lblMBAddressforCOM1.PLCAddressValue = ""
				lblMBAddressforCOM3.PLCAddressValue = ""
				lblMBSelectTimeout.PLCAddressValue = ""
			Next
		End If
	End Sub
	''' <summary>
	''' Only lblScan is touched. LEDConfiguration and the Scan branch of DeadBandConfiguration bind
	''' the same label to the same address. Resetting any one of the three therefore clears the
	''' label for all of them.
	''' </summary>
	Public Sub DI_AITabel(ByRef Condition As String)
		If Condition = "Scan" Then
			lblScan.PLCAddressValue = "I-M0280"
		Else
			lblScan.PLCAddressValue = "0"
			' The displayed Value is emptied as well as the address.
			lblScan.Value = ""
		End If

	End Sub

	''' <summary>
	''' Same effect as DI_AITabel on lblScan.
	''' </summary>
	Public Sub LEDConfiguration(ByRef Condition As String)
		If Condition = "Scan" Then
			lblScan.PLCAddressValue = "I-M0280"
		Else
			lblScan.PLCAddressValue = "0"
			lblScan.Value = ""
		End If

	End Sub

	Public Sub LocalI_OConfiguration(ByRef Condition As String)
		' The array is used only on reset. Scan binds just the three ratio labels, and lblDI
		' through lblDO_OpenStatus and lblAI_DeadBand keep whatever address they had.
		Dim lblLocalI_OConfiguration() As AdvancedHMIControls.BasicLabel = {lblDI, lblDI_DebounceTime, lblDO_PulseDuration, lblDO_CloseStatus, lblDO_OpenStatus, lblCTRatio, lblNCTRatio, lblVTRatio, lblAI_DeadBand}

		If Condition = "Scan" Then
			' Setting SelectedIndex to 0 throws ArgumentOutOfRangeException if a combo box has no
			' items. It also raises SelectedIndexChanged when the index actually changes.
			cmbDI.SelectedIndex = 0
			cmbDI_DebounceTime.SelectedIndex = 0
			cmbDO_PulseDuration.SelectedIndex = 0
			cmbDO_CloseStatus.SelectedIndex = 0
			cmbDO_OpenStatus.SelectedIndex = 0

			lblCTRatio.PLCAddressValue = "I-M0814"
			lblNCTRatio.PLCAddressValue = "I-M0810"
			lblVTRatio.PLCAddressValue = "I-M0816"

		Else
			For i As Integer = 0 To lblLocalI_OConfiguration.Length - 1
				lblLocalI_OConfiguration(i).PLCAddressValue = "0"
			Next
			' These three labels are already in the array, so they receive "0" twice.
			lblCTRatio.PLCAddressValue = "0"
			lblNCTRatio.PLCAddressValue = "0"
			lblVTRatio.PLCAddressValue = "0"

		End If
	End Sub
	Public Sub RemotI_OConfiguration(ByRef Condition As String)
		Dim lblCommunicationConfiguration() As AdvancedHMIControls.BasicLabel = {BasicLabel500, BasicLabel501, BasicLabel502, BasicLabel503, BasicLabel504, BasicLabel505, BasicLabel506, BasicLabel507, BasicLabel508, BasicLabel509, BasicLabel510, BasicLabel511, BasicLabel512, BasicLabel513, BasicLabel514, BasicLabel515, BasicLabel516, BasicLabel517, BasicLabel518, BasicLabel519, BasicLabel520, BasicLabel521, BasicLabel522, BasicLabel523, BasicLabel524, BasicLabel525, BasicLabel526, BasicLabel527, BasicLabel528, BasicLabel529, BasicLabel530, BasicLabel531, BasicLabel532, BasicLabel533, BasicLabel534, BasicLabel535, BasicLabel536, BasicLabel537, BasicLabel538, BasicLabel539, BasicLabel540, BasicLabel541, BasicLabel542, BasicLabel543, BasicLabel544, BasicLabel545, BasicLabel546, BasicLabel547, BasicLabel548, BasicLabel549, BasicLabel550, BasicLabel551, BasicLabel552, BasicLabel553, BasicLabel554, BasicLabel555, BasicLabel556, BasicLabel557, BasicLabel558, BasicLabel559, BasicLabel560, BasicLabel561, BasicLabel562, BasicLabel563, BasicLabel564, BasicLabel565, BasicLabel180, BasicLabel181}

		' The Scan branch leaves these 68 labels unchanged; only reset writes to them.
		If Condition = "Scan" Then
		Else
			For i As Integer = 0 To lblCommunicationConfiguration.Length - 1
				lblCommunicationConfiguration(i).PLCAddressValue = "0"
			Next
		End If
	End Sub
	Public Sub DoubleBitsConfiguration(ByRef Condition As String)
		Dim lblDoubleBitsConfiguration() As AdvancedHMIControls.BasicLabel = {BasicLabel600, BasicLabel601, BasicLabel602, BasicLabel603, BasicLabel604, BasicLabel605, BasicLabel606, BasicLabel607, BasicLabel608, BasicLabel609, BasicLabel610, BasicLabel611, BasicLabel612, BasicLabel613, BasicLabel614, BasicLabel615, BasicLabel616, BasicLabel617, BasicLabel618, BasicLabel619, BasicLabel620, BasicLabel621, BasicLabel622, BasicLabel623, BasicLabel624, BasicLabel625, BasicLabel626, BasicLabel627, BasicLabel628, BasicLabel629, BasicLabel630, BasicLabel631, BasicLabel632, BasicLabel633, BasicLabel634, BasicLabel635, BasicLabel636, BasicLabel637, BasicLabel638, BasicLabel639, BasicLabel640, BasicLabel641, BasicLabel642, BasicLabel643, BasicLabel644, BasicLabel645, BasicLabel646, BasicLabel647}

		If Condition = "Scan" Then
			For i As Integer = 0 To lblDoubleBitsConfiguration.Length - 1
				' The 48 labels take 40878 (1877 + 0 + 1) through 40925 (1877 + 47 + 1). The
				' number is converted straight to text here.
				Dim intPLCAddress As Integer = 40000 + 1877 + i + 1
				lblDoubleBitsConfiguration(i).PLCAddressValue = intPLCAddress.ToString
			Next
		Else
			For i As Integer = 0 To lblDoubleBitsConfiguration.Length - 1
				lblDoubleBitsConfiguration(i).PLCAddressValue = "0"
			Next
		End If
	End Sub

	Public Sub DeadBandConfiguration(ByRef Condition As String)
		Dim lblCommunicationConfiguration() As AdvancedHMIControls.BasicLabel = {lblDeadBand1, lblDeadBand2, lblDeadBand3, lblDeadBand4, lblDeadBand5, lblDeadBand6, lblDeadBand7, lblDeadBand8, lblDeadBand9, lblDeadBand10, lblDeadBand11, lblDeadBand12, lblDeadBand13, lblDeadBand14, lblDeadBand15, lblDeadBand16, lblDeadBand17, lblDeadBand18, lblDeadBand19, lblDeadBand20, lblDeadBand21, lblDeadBand22, lblDeadBand23, lblDeadBand24, lblDeadBand25, lblDeadBand26, lblDeadBand27}

		' Scan binds only lblScan. The 27 deadband labels keep whatever address they hold until a
		' reset sets them to "N1".
		If Condition = "Scan" Then
			lblScan.PLCAddressValue = "I-M0280"
		Else
			For i As Integer = 0 To lblCommunicationConfiguration.Length - 1
				lblCommunicationConfiguration(i).PLCAddressValue = "N1"
			Next
			lblScan.PLCAddressValue = "0"
			lblScan.Value = ""
		End If
	End Sub

End Class
