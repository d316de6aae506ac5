Module Globals
    Public Class app
        Public Shared ProcedurePath As String = "" 'the full path to the procedure currently being processed
        Public Shared username As String = ""
        Public Shared userID As Integer = 0
        Public Shared loggedin As Boolean = False
        Public Shared logfilepath As String = ""
        ''' <summary>
        ''' Unlike the other strings, this starts as Nothing rather than an empty string until
        ''' assigned.
        ''' </summary>
        Public Shared serverprocallocation As String 'Server path where procedures are allocated

        'This is a completely manual version for now, update this for the version with each subsequent release
        Public Shared version_number As Integer = 6
        Public Shared major_revision As Integer = 0
        Public Shared minor_revision As Integer = 5
        ''' <summary>
        ''' Both flags start False, so neither success nor failure of the load is recorded yet.
        ''' </summary>
        Public Shared qrefloaded As Boolean = False
        Public Shared qrefloadfailed As Boolean = False
        Public Shared build_date As String = "13th July 2018"


    End Class

End Module
