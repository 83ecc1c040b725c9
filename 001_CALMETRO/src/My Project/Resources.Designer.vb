Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    '''   ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        ''' <summary>
        '''   このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CALMETRO.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        '''   すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        ''' <summary>
        '''   型 System.Drawing.Icon のローカライズされたリソースを検索します。
        ''' </summary>
        Friend ReadOnly Property CAPS_NETIcon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("CAPS_NETIcon", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        ''' <summary>
        '''   型 System.Drawing.Bitmap のローカライズされたリソースを検索します。
        ''' </summary>
        Friend ReadOnly Property CAPS_NET_Splash() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CAPS_NET_Splash", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''   型 System.Drawing.Icon のローカライズされたリソースを検索します。
        ''' </summary>
        Friend ReadOnly Property ERIIcon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ERIIcon", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
