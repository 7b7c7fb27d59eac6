' Stand-in for My.Application.Info (Visual Basic's AssemblyInfo): Mono's WorkingSet returns 0.
' WorkingSet reads the process's working set; the other members the program calls hand on to a
' real AssemblyInfo of this program's assembly.
Imports Microsoft.VisualBasic.ApplicationServices

Namespace My
    Partial Friend Class MyApplication
        Private infoStandIn As AssemblyInfoStandIn

        Friend Shadows ReadOnly Property Info() As AssemblyInfoStandIn
            Get
                If infoStandIn Is Nothing Then infoStandIn = New AssemblyInfoStandIn(New AssemblyInfo(GetType(MyApplication).Assembly))
                Return infoStandIn
            End Get
        End Property
    End Class

    Friend Class AssemblyInfoStandIn
        Private ReadOnly info As AssemblyInfo

        Friend Sub New(info As AssemblyInfo)
            Me.info = info
        End Sub

        Friend ReadOnly Property Copyright() As String
            Get
                Return info.Copyright
            End Get
        End Property

        Friend ReadOnly Property Description() As String
            Get
                Return info.Description
            End Get
        End Property

        Friend ReadOnly Property ProductName() As String
            Get
                Return info.ProductName
            End Get
        End Property

        Friend ReadOnly Property Version() As Version
            Get
                Return info.Version
            End Get
        End Property

        Friend ReadOnly Property WorkingSet() As Long
            Get
                Return Process.GetCurrentProcess().WorkingSet64
            End Get
        End Property
    End Class
End Namespace
