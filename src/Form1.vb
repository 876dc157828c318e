' A Windows form that drives a USB device through native functions in ECIO_api.dll, reporting each
' call's integer return value in the Text1 log box. Form1_Load builds a zero-terminated ASCII ID
' string in sID, and the count and open buttons pass that buffer to the library. Transmit sends
' three bytes typed by the user and displays the counts and the first five received bytes. Close
' runs from its button and again when the form closes.
Option Strict Off
Option Explicit On

Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	Private Declare Function ECIO_GetDLLVersion Lib "ECIO_api.dll"   Alias "ECIO_GetDLLVersion"() As Integer
	''' <summary>
	''' pVID_PID is declared ByRef Byte, so callers pass sID(0) to hand over the buffer from its
	''' first byte.
	''' </summary>
	Private Declare Function ECIO_Open Lib "ECIO_api.dll"   Alias "ECIO_Open"(ByVal index As Integer, ByRef pVID_PID As Byte) As Integer
	Private Declare Function ECIO_Close Lib "ECIO_api.dll"   Alias "ECIO_Close"() As Integer
	Private Declare Function ECIO_Transmit Lib "ECIO_api.dll"   Alias "ECIO_Transmit"(ByRef pDataOut As Byte, ByVal dwLenOut As Integer, ByRef pActualLenOut As Integer, ByRef pDataIn As Byte, ByVal dwExpectedLenIn As Integer, ByRef pActualLenIn As Integer, ByVal dwTimeout As Integer) As Integer
	Private Declare Function ECIO_GetDeviceCount Lib "ECIO_api.dll"   Alias "ECIO_GetDeviceCount"(ByRef pVID_PID As Byte) As Integer
	
	'ECIO_api.dll Variables
    Dim sID(20) As Byte
   
	''' <summary>
	''' Fills 18 of sID's 21 bytes; every character is below 128, so AscW fits in a Byte. Until this
	''' runs, sID is all zeros.
	''' </summary>
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        sID(0) = AscW("v")
        sID(1) = AscW("i")
        sID(2) = AscW("d")
        sID(3) = AscW("_")
        sID(4) = AscW("1")
        sID(5) = AscW("2")
        sID(6) = AscW("b")
        sID(7) = AscW("f")
        sID(8) = AscW("&")
        sID(9) = AscW("p")
        sID(10) = AscW("i")
        sID(11) = AscW("d")
        sID(12) = AscW("_")
        sID(13) = AscW("f")
        sID(14) = AscW("0")
        sID(15) = AscW("3")
        sID(16) = AscW("0")
        ' The zero byte ends the ID text; bytes 18 to 20 stay zero.
        sID(17) = 0
End Sub
	
	Private Sub btnGetCount_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnGetCount.Click
        Dim retCount As Integer
        retCount = ECIO_GetDeviceCount(sID(0))
        Text1.Text = Text1.Text & "Count = " & retCount & vbCrLf
	End Sub
	

    Private Sub btnOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOpen.Click
        Dim retl As Integer
        ' Index 0 is the first argument passed with the ID buffer.
        retl = ECIO_Open(0, sID(0))

        Text1.Text = Text1.Text & "Open = " & retl & vbCrLf
    End Sub

    Private Sub btnTransmit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTransmit.Click
        Dim retl As Integer
        Dim rxDataCnt As Integer
        Dim txDataCnt As Integer
        ' txData has six bytes, but only three are sent. rxData's 32 bytes match the expected
        ' input length of 32.
        Dim txData(5) As Byte
        Dim rxData(31) As Byte

        ' Text that is not numeric, or outside 0 to 255 such as "300", makes CByte throw before
        ' anything is sent.
        txData(0) = CByte(Byte0.Text)
        txData(1) = CByte(Byte1.Text)
        txData(2) = CByte(Byte2.Text)

        ' The actual sent and received lengths come back through txDataCnt and rxDataCnt.
        retl = ECIO_Transmit(txData(0), 3, txDataCnt, rxData(0), 32, rxDataCnt, 500)
        ' Unlike the other buttons, which append, this clears the log so it shows only this
        ' transmit.
        Text1.Text = ""
        Text1.Text = Text1.Text & "Transmit return = " & retl & vbCrLf
        Text1.Text = Text1.Text & "Transmit rxDataCnt = " & rxDataCnt & vbCrLf
        Text1.Text = Text1.Text & "Transmit txDataCnt = " & txDataCnt & vbCrLf
        ' Five bytes are shown whatever rxDataCnt reports; unfilled entries stay 0.
        Text1.Text = Text1.Text & "Transmit bDataIn(0) = " & rxData(0) & vbCrLf
        Text1.Text = Text1.Text & "Transmit bDataIn(1) = " & rxData(1) & vbCrLf
        Text1.Text = Text1.Text & "Transmit bDataIn(2) = " & rxData(2) & vbCrLf
        Text1.Text = Text1.Text & "Transmit bDataIn(3) = " & rxData(3) & vbCrLf
        Text1.Text = Text1.Text & "Transmit bDataIn(4) = " & rxData(4) & vbCrLf


    End Sub


    Private Sub btnClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClose.Click
		Dim retl As Integer
        retl = ECIO_Close()

		Text1.Text = Text1.Text & "Close = " & retl & vbCrLf
	End Sub

	Private Sub Form1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The return value is ignored here.
        ECIO_Close()
	End Sub
End Class
