Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Per-user folder named after company, product and version, where Form1 keeps the key file.
        ''' </summary>
        Public ReadOnly Property UserAppDataPath() As String
            Get
                Return System.Windows.Forms.Application.UserAppDataPath
            End Get
        End Property
    End Class
End Namespace
