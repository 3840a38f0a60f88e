' Declares two COM enums and the dual IMsRdpClient2 interface. Calls on the interface reach the
' COM object through each method's DispId, and RequestClose reports one of the ControlCloseStatus
' values.
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices

Namespace MSTSCLib
''' <summary>
''' The values are fixed at 0, 1 and 2 because they cross COM as plain integers.
''' </summary>
<ComVisible(True)>
Public Enum AutoReconnectContinueState As Integer
    autoReconnectContinueAutomatic = 0
    autoReconnectContinueStop = 1
    autoReconnectContinueManual = 2
End Enum
''' <summary>
''' A close request yields 0 to proceed or 1 to wait for events.
''' </summary>
<ComVisible(True)>
Public Enum ControlCloseStatus As Integer
    controlCloseCanProceed = 0
    controlCloseWaitForEvents = 1
End Enum
<ComImport()>
<ComVisible(True)>
<Guid("E7E17DC4-3B71-4BA7-A8E6-281FFADCA28F")>
<TypeLibType(TypeLibTypeFlags.FDual Or TypeLibTypeFlags.FDispatchable)>
Public Interface IMsRdpClient2
    Inherits IMsRdpClient
    ''' <summary>
    ''' These methods have no managed body; InternalCall together with ComImport routes each call to
    ''' the COM object, so every DispId must match the object's type library.
    ''' </summary>
    <MethodImpl(MethodImplOptions.InternalCall)>
    <DispId(30)>
    Sub Connect()
    <MethodImpl(MethodImplOptions.InternalCall)>
    <DispId(31)>
    Sub Disconnect()
    <MethodImpl(MethodImplOptions.InternalCall)>
    <DispId(33)>
    Sub CreateVirtualChannels(<[In]()> <MarshalAs(UnmanagedType.BStr)> ByVal newVal As String)
    <MethodImpl(MethodImplOptions.InternalCall)>
    <DispId(34)>
    Sub SendOnVirtualChannel(<[In]()> <MarshalAs(UnmanagedType.BStr)> ByVal chanName As String, <[In]()> <MarshalAs(UnmanagedType.BStr)> ByVal ChanData As String)
    <MethodImpl(MethodImplOptions.InternalCall)>
    <DispId(35)>
    Sub SetVirtualChannelOptions(<[In]()> <MarshalAs(UnmanagedType.BStr)> ByVal chanName As String, <[In]()> ByVal chanOptions As Integer)
    <MethodImpl(MethodImplOptions.InternalCall)>
    <DispId(36)>
    Function GetVirtualChannelOptions(<[In]()> <MarshalAs(UnmanagedType.BStr)> ByVal chanName As String) As Integer
    ''' <summary>
    ''' ComAliasName tags the return as MSTSCLib.ControlCloseStatus in type-library form, while it
    ''' still crosses COM as its Integer value.
    ''' </summary>
    <MethodImpl(MethodImplOptions.InternalCall)>
    <DispId(37)>
    Function RequestClose() As <ComAliasName("MSTSCLib.ControlCloseStatus")> ControlCloseStatus
End Interface
End Namespace
