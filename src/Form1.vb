Namespace Cloud_C__

    ''' <summary>
    ''' AppTests expects the application run to show this form first.
    ''' </summary>
    Public Class Form1

    End Class
End Namespace
