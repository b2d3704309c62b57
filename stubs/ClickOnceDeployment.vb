' Stand-in for ClickOnce's ApplicationDeployment (System.Deployment), which Mono does not have.
' It is compiled into the program so that My.Application.Deployment resolves here and the call
' sites stay as they are. It stands for a copy that ClickOnce did not install and whose update
' server can't be reached: CurrentVersion is the assembly's version, UpdateLocation the program's
' folder, and each update call raises a WebException.
Namespace My
    Partial Friend Class MyApplication
        Private deploymentStandIn As New ClickOnceDeployment

        Public Shadows ReadOnly Property Deployment As ClickOnceDeployment
            Get
                Return deploymentStandIn
            End Get
        End Property
    End Class

    Friend Class ClickOnceDeployment
        Public ReadOnly Property CurrentVersion As Version
            Get
                Return My.Application.Info.Version
            End Get
        End Property

        Public ReadOnly Property UpdateLocation As Uri
            Get
                Return New Uri(Global.System.Windows.Forms.Application.StartupPath & "/")
            End Get
        End Property

        Public Function CheckForUpdate() As Boolean
            Throw Unreachable()
        End Function

        Public Function CheckForDetailedUpdate() As UpdateCheckInfo
            Throw Unreachable()
        End Function

        Public Function Update() As Boolean
            Throw Unreachable()
        End Function

        Private Function Unreachable() As Exception
            Return New System.Net.WebException("The update server at " & UpdateLocation.ToString & " can't be reached: this copy was not installed by ClickOnce.")
        End Function
    End Class

    Friend Class UpdateCheckInfo
        Public Property AvailableVersion As Version
        Public Property UpdateSizeBytes As Long
    End Class
End Namespace
