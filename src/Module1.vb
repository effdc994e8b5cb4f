''' <summary>
''' Shared strings; frmWebAL points its browser at the address in webaddr.
''' </summary>
Module Module1
Public compname As String
Public webaddr As String

End Module
