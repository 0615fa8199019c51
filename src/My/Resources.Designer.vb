Namespace My.Resources

    ''' <summary>
    ''' The strongly typed resources of My/Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("N.A.W.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>The small picture of the main window (a blank placeholder).</summary>
        Friend ReadOnly Property SL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SL"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
