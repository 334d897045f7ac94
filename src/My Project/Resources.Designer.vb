Namespace My.Resources

    ''' <summary>
    ''' The resources of Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("PmsGuidSourceNet4.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Labbg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Labbg"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
