Namespace My.Resources
    'リソース (My Project/Resources.resx)
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ColorCode.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        '色名データ (読み TAB 名称 TAB R TAB G TAB B、レコード区切りは CR)
        Friend ReadOnly Property c_name() As String
            Get
                Return ResourceManager.GetString("c_name")
            End Get
        End Property
    End Module
End Namespace
