' Stands in for System.Deployment.Application.ApplicationDeployment (ClickOnce) of the .NET Framework,
' which Mono lacks: the program never runs as a network deployment here.
Namespace Global.System.Deployment.Application

    Public NotInheritable Class ApplicationDeployment

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidOperationException("Application is not network deployed.")
            End Get
        End Property

        Public ReadOnly Property CurrentVersion As Version
            Get
                Return New Version(0, 0, 0, 0)
            End Get
        End Property

    End Class

End Namespace
