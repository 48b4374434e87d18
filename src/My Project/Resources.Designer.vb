Namespace My.Resources

    'Módulo de recursos fortemente tipado: acesso às imagens de My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Renomear_arquivos.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property renaming_file_rename_document_37141() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("renaming_file_rename_document_37141"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
