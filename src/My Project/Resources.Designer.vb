Namespace My.Resources

    ''' <summary>
    ''' The project's resources from Resources.resx, looked up by name.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("aStopwatch.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Stopwatch() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Stopwatch"), Global.System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
