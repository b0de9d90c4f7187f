Namespace My.Resources

    '''<summary>
    '''  Le immagini del programma (My/Resources.resx), lette per nome.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("GEstione_CRM.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property vendite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vendite"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hard_Drive() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Hard_Drive"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Shutdown1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Shutdown1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Computer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Computer"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
