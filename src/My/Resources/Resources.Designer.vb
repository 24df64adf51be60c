Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  この厳密に型指定されたリソース クラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("フローチャート.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _１戻るボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_１戻るボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _１進むボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_１進むボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property アイコン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("アイコン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property アリスイン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("アリスイン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーションとはボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーションとはボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーションプリント() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーションプリント", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーションボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーションボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーションループ1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーションループ1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーションループ1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーションループ1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーションループ2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーションループ2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーションループ2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーションループ2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション処理1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション処理1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション処理1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション処理1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション処理2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション処理2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション処理2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション処理2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション処理3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション処理3_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション処理3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション処理3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション処理4_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション処理4_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション処理4_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション処理4_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション処理5_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション処理5_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション処理5_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション処理5_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション分岐1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション分岐1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション分岐2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション分岐2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property インサーション説明() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("インサーション説明", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property おわり1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("おわり1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property おわり2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("おわり2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property クリアボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("クリアボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property スタートボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("スタートボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ストップボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ストップボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクションとはボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクションとはボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクションプリント() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクションプリント", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクションボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクションボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクションループ1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクションループ1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクションループ1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクションループ1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクションループ２_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクションループ２_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクションループ２_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクションループ２_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション処理1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション処理1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション処理1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション処理1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション処理2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション処理2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション処理2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション処理2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション処理3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション処理3_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション処理3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション処理3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション処理4_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション処理4_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション処理4_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション処理4_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション処理5_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション処理5_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション処理5_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション処理5_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション分岐1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション分岐1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション分岐2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション分岐2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクション説明() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクション説明", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property セレクトループ1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("セレクトループ1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property タイトル2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("タイトル2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property データなし1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("データなし1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property データなし2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("データなし2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property デーモンコアくん() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("デーモンコアくん", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property はじめ1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("はじめ1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property はじめ2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("はじめ2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブルとはボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブルとはボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブルプリント() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブルプリント", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブルボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブルボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブルループ1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブルループ1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブルループ1_1終() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブルループ1_1終", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブルループ1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブルループ1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブルループ1_2終() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブルループ1_2終", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブルループ２_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブルループ２_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブルループ２_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブルループ２_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブルループ２_2終() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブルループ２_2終", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブル処理1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブル処理1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブル処理1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブル処理1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブル処理2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブル処理2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブル処理2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブル処理2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブル処理3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブル処理3_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブル処理3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブル処理3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブル分岐1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブル分岐1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブル分岐2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブル分岐2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property バブル説明() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("バブル説明", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ループ２_1終() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ループ２_1終", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ループ3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ループ3_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ループ3_1終() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ループ3_1終", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ループ3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ループ3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ループ3_2終() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ループ3_2終", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分とはボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分とはボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分プリント() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分プリント", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分ループ1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分ループ1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分ループ2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分ループ2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分処理1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分処理1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分処理1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分処理1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分処理2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分処理2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分処理2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分処理2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分処理3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分処理3_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分処理3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分処理3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分処理4_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分処理4_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分処理4_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分処理4_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分処理5_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分処理5_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分処理5_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分処理5_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分分岐1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分分岐1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分分岐2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分分岐2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 二分説明() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二分説明", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 初期値1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("初期値1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 初期値1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("初期値1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 初期値2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("初期値2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 初期値2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("初期値2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 印刷ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("印刷ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 多分岐ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("多分岐ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 戻るボタン1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("戻るボタン1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 挿入1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("挿入1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 挿入2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("挿入2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 新順位ループ1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("新順位ループ1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 新順位ループ1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("新順位ループ1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 新順位ループ２_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("新順位ループ２_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 新順位ループ２_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("新順位ループ２_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 次へボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("次へボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 準備1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("準備1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 準備1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("準備1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 矢印() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("矢印", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 終了ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("終了ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形とはボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形とはボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形プリント() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形プリント", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形ループ1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形ループ1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形ループ2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形ループ2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形ループ2終() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形ループ2終", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形ループ終() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形ループ終", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形処理1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形処理1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形処理1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形処理1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形処理2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形処理2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形処理2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形処理2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形処理3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形処理3_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形処理3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形処理3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形分岐1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形分岐1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形分岐1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形分岐1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形分岐2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形分岐2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形分岐2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形分岐2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 線形説明() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("線形説明", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 配列ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("配列ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 開始ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("開始ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位１とはボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位１とはボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位１プリント() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位１プリント", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位２とはボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位２とはボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位２プリント() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位２プリント", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位3_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位づけボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位づけボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付け1_1説明() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付け1_1説明", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付け1_2説明() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付け1_2説明", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付け1_3説明() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付け1_3説明", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付け1ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付け1ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付け2_1説明() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付け2_1説明", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付け2_2説明() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付け2_2説明", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付け2ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付け2ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付けループ1_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付けループ1_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付けループ1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付けループ1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付けループ２_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付けループ２_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位付けループ２_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位付けループ２_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位分岐1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位分岐1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 順位分岐2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("順位分岐2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
