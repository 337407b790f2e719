Public Class OSSupport

    ''' <summary>
    ''' And binds tighter than Or, so this reads Major &lt; 6 Or (Major = 6 And Minor = 0). Runtimes
    ''' reporting 4.0.30319 differ only by Revision.
    ''' </summary>
    Public Shared Function NativeTLS12() As Boolean

        '============================================
        '  before checking for compatible versions,
        '  exclude all clearly unsupported
        '  .NET and OS versions
        '============================================

        If _
        Environment.OSVersion.Version.Major < 6 _
        Or Environment.OSVersion.Version.Major = 6 And _
        Environment.OSVersion.Version.Minor = 0 Then

            ' not support Vista or earlier
            Return False

        ElseIf _
        Environment.Version.Major = 4 _
        And Environment.Version.Minor = 0 _
        And Environment.Version.Build = 30319 _
        And Environment.Version.Revision < 17929 Then

            ' not support older .NET 4.0
            Return False

        Else

            ' Any runtime whose version is not 4.0.30319 lands here.
            Return True

        End If

    End Function

End Class
