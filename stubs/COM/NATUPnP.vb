' Stand-in for the COM object HNetCfg.NATUPnP (the Windows UPnP NAT traversal manager) that
' PublicModule.GETiP, QuickMailS2, options, qWizard and test reach through
' CreateObject("HNetCfg.NATUPnP"). There is no router here: the port mappings are kept in
' memory for the life of the program, shared by every instance.
Namespace Global.HNetCfg

    <System.Runtime.InteropServices.ProgId("HNetCfg.NATUPnP")>
    Public Class NATUPnP
        Private Shared ReadOnly mappings As New StaticPortMappingCollection

        Public ReadOnly Property StaticPortMappingCollection As StaticPortMappingCollection
            Get
                Return mappings
            End Get
        End Property
    End Class

    Public Class StaticPortMappingCollection
        Implements IEnumerable

        Private ReadOnly items As New List(Of StaticPortMapping)

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        ' A mapping of the same external port and protocol is replaced.
        Public Sub Add(ByVal externalPort As Integer, ByVal protocol As String, ByVal internalPort As Integer,
                       ByVal internalClient As String, ByVal enabled As Boolean, ByVal description As String)
            items.RemoveAll(Function(m) m.ExternalPort = externalPort AndAlso m.Protocol = protocol)
            items.Add(New StaticPortMapping(externalPort, protocol, internalPort, description))
        End Sub

        Public Sub Remove(ByVal externalPort As Integer, ByVal protocol As String)
            If items.RemoveAll(Function(m) m.ExternalPort = externalPort AndAlso m.Protocol = protocol) = 0 Then
                Throw New ArgumentException("No port mapping for " & protocol & " port " & externalPort & ".")
            End If
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.ToArray().GetEnumerator()
        End Function
    End Class

    Public Class StaticPortMapping
        Public ReadOnly Property ExternalPort As Integer
        Public ReadOnly Property Protocol As String
        Public ReadOnly Property InternalPort As Integer
        Public ReadOnly Property Description As String

        Friend Sub New(ByVal externalPort As Integer, ByVal protocol As String, ByVal internalPort As Integer, ByVal description As String)
            Me.ExternalPort = externalPort
            Me.Protocol = protocol
            Me.InternalPort = internalPort
            Me.Description = description
        End Sub
    End Class

End Namespace
