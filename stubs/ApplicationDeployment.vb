' A plain stand-in for the ClickOnce deployment API (System.Deployment.Application), which cannot
' be had on this machine: Mono's System.Deployment.dll lacks these types. It holds only the
' members the program calls. The program is never network-deployed here, so CurrentDeployment
' always throws InvalidDeploymentException, as ClickOnce does for such a program.

Namespace System.Deployment.Application

    Public Class ApplicationDeployment
        Private Sub New()
        End Sub

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidDeploymentException("The application was not deployed with ClickOnce.")
            End Get
        End Property

        Public ReadOnly Property CurrentVersion As Version = New Version(1, 0, 0, 0)
    End Class

    Public Class InvalidDeploymentException
        Inherits Exception

        Public Sub New()
        End Sub

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(message As String, innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

End Namespace
