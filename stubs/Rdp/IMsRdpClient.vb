' Stand-in for IMsRdpClient of the Remote Desktop type library (no COM under Mono): the interface
' that MSTSCLib.IMsRdpClient2 inherits. Nothing calls a member of it, so it declares none.
Namespace MSTSCLib
Public Interface IMsRdpClient
End Interface
End Namespace
