Namespace My.Resources
    ''' <summary>
    ''' The project's strings, read from My Project/Resources.resx, which the build embeds as
    ''' NetInfoBox.Resources.
    ''' </summary>
    Friend Module Resources
        Private ReadOnly ResourceManager As New Global.System.Resources.ResourceManager("NetInfoBox.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property version() As String
            Get
                Return ResourceManager.GetString("version")
            End Get
        End Property
    End Module
End Namespace
