' Stand-in for System.Deployment.Application.ApplicationDeployment (ClickOnce), which Mono lacks.
' The program is not network-deployed, so there is no current deployment.
Namespace Global.System.Deployment.Application
    Public NotInheritable Class ApplicationDeployment
        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidOperationException("La aplicación no se instaló por la red.")
            End Get
        End Property

        Public ReadOnly Property DataDirectory As String
            Get
                Return ""
            End Get
        End Property
    End Class
End Namespace
