' Stand-in for System.Deployment (ClickOnce), which Mono lacks: this program is never deployed
' with ClickOnce, so CurrentDeployment throws as it does for such a program.
Namespace System.Deployment.Application

    Public Class InvalidDeploymentException
        Inherits System.Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public NotInheritable Class ApplicationDeployment

        Private Sub New()
        End Sub

        Public ReadOnly Property CurrentVersion As System.Version
            Get
                Return New System.Version()
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidDeploymentException("Application identity is not set.")
            End Get
        End Property
    End Class

End Namespace
