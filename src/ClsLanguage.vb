Namespace Telratro

    ''' <summary>
    ''' The program's language support, created with the folder that the program starts from.
    ''' </summary>
    Public Class ClsLanguage

        Private m_StartupPath As String

        Public Sub New(ByVal StartupPath As String)
            m_StartupPath = StartupPath
        End Sub

    End Class

End Namespace
