Namespace My.Resources

    ''' <summary>リソース (My/Resources.resx) を読むクラス</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("DoubleEndlessMethodCarrierSakudou.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>帳票画面のアイコン</summary>
        Friend ReadOnly Property icon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("icon"), Global.System.Drawing.Icon)
            End Get
        End Property

        ''' <summary>A型支柱参考図</summary>
        Friend ReadOnly Property AShityuu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AShityuu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
