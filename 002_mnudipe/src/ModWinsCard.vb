Imports System.Runtime.InteropServices

''' <summary>
''' PC/SC declarations (winscard.dll) for the card reader routines of rileva and regpre.
''' </summary>
Public Module ModWinsCard

    ''' <summary>
    ''' Each winscard call returns 0 on success and a PC/SC error code otherwise.
    ''' </summary>
    Public Const SCARD_S_SUCCESS As Integer = 0
    Public Const SCARD_SCOPE_USER As Integer = 0
    Public Const SCARD_SHARE_SHARED As Integer = 2
    Public Const SCARD_PROTOCOL_T1 As Integer = 2
    Public Const SCARD_UNPOWER_CARD As Integer = 2

    ''' <summary>
    ''' Sequential layout keeps the two fields in the order of the native SCARD_IO_REQUEST header.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure SCARD_IO_REQUEST
        Public dwProtocol As Integer
        Public cbPciLength As Integer
    End Structure

    Public Declare Function SCardEstablishContext Lib "winscard.dll" (ByVal dwScope As Integer, ByVal pvReserved1 As Integer, ByVal pvReserved2 As Integer, ByRef phContext As Long) As Integer

    ''' <summary>
    ''' The Ansi declaration maps the String parameters to the single-byte "A" entry points named in
    ''' the alias.
    ''' </summary>
    Public Declare Ansi Function SCardListReaders Lib "winscard.dll" Alias "SCardListReadersA" (ByVal hContext As Long, ByVal mszGroups As String, ByVal mszReaders As String, ByRef pcchReaders As Integer) As Integer

    Public Declare Ansi Function SCardConnect Lib "winscard.dll" Alias "SCardConnectA" (ByVal hContext As Long, ByVal szReader As String, ByVal dwShareMode As Integer, ByVal dwPreferredProtocols As Integer, ByRef phCard As Long, ByRef pdwActiveProtocol As Long) As Integer

    ''' <summary>
    ''' With SCARD_UNPOWER_CARD as the disposition, the card is powered down when the handle is
    ''' released.
    ''' </summary>
    Public Declare Function SCardDisconnect Lib "winscard.dll" (ByVal hCard As Long, ByVal dwDisposition As Integer) As Integer

    ''' <summary>
    ''' The buffers are passed ByRef As Byte, so the caller passes an array's first element;
    ''' pcbRecvLength goes in as the receive buffer size and comes back as the number of bytes
    ''' received.
    ''' </summary>
    Public Declare Function SCardTransmit Lib "winscard.dll" (ByVal hCard As Long, ByRef pioSendPci As SCARD_IO_REQUEST, ByRef pbSendBuffer As Byte, ByVal cbSendLength As Integer, ByRef pioRecvPci As SCARD_IO_REQUEST, ByRef pbRecvBuffer As Byte, ByRef pcbRecvLength As Integer) As Integer

End Module
