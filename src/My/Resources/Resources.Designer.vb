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
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GAMEPURI.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  この厳密に型指定されたリソース クラスを使用して、すべての検索リソースに対し、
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
        '''  _001印刷大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _001印刷大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_001印刷大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _001印刷小 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _001印刷小() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_001印刷小", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _002クリップ大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _002クリップ大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_002クリップ大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _002クリップ小 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _002クリップ小() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_002クリップ小", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _002ファイル小 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _002ファイル小() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_002ファイル小", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _003ファイル大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _003ファイル大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_003ファイル大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _004タイマー に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _004タイマー() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_004タイマー", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _005縮める に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _005縮める() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_005縮める", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _006PDF大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _006PDF大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_006PDF大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _006出力PDF に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _006出力PDF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_006出力PDF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _007保存小 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _007保存小() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_007保存小", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _008保存大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _008保存大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_008保存大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _013ズーム100 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _013ズーム100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_013ズーム100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _013用紙A3タテ に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _013用紙A3タテ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_013用紙A3タテ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _013用紙A3ヨコ に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _013用紙A3ヨコ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_013用紙A3ヨコ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _013用紙A4タテ に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _013用紙A4タテ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_013用紙A4タテ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _013用紙A4ヨコ に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _013用紙A4ヨコ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_013用紙A4ヨコ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2012タイトルボタン元に戻す に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2012タイトルボタン元に戻す() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2012タイトルボタン元に戻す", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2012タイトルボタン最小化 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2012タイトルボタン最小化() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2012タイトルボタン最小化", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2012フォルダ中 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2012フォルダ中() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2012フォルダ中", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2012設定大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2012設定大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2012設定大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2012設定小 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2012設定小() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2012設定小", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2101ボタン単品 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2101ボタン単品() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2101ボタン単品", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2101履歴中 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2101履歴中() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2101履歴中", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2104拡大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2104拡大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2104拡大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2104画面アクティブ に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2104画面アクティブ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2104画面アクティブ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2104画面全部 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2104画面全部() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2104画面全部", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2104画面切替 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2104画面切替() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2104画面切替", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2104画面等倍 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2104画面等倍() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2104画面等倍", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _2104縮小 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _2104縮小() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2104縮小", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _5491 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _5491() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_5491", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  _5501 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _5501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_5501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Edit_UndoHS に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property Edit_UndoHS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Edit_UndoHS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  main に似た System.Drawing.Icon 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property main() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("main", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  main2 に似た System.Drawing.Icon 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property main2() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("main2", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  PXP に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property PXP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PXP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  ショートカット に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ショートカット() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ショートカット", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  スクリーン画像 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property スクリーン画像() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("スクリーン画像", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  タイトル中 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property タイトル中() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("タイトル中", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  タイトル大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property タイトル大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("タイトル大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  タイトル小 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property タイトル小() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("タイトル小", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  トリミング に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property トリミング() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("トリミング", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  トリミング最終 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property トリミング最終() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("トリミング最終", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  ネガポジ反転 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ネガポジ反転() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ネガポジ反転", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  はじめてガイド に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property はじめてガイド() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("はじめてガイド", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  フルスクリーン に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property フルスクリーン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("フルスクリーン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  フルスク新 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property フルスク新() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("フルスク新", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  マウス閉じた手 に似た System.Byte[] 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property マウス閉じた手() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("マウス閉じた手", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  マウス開いた手 に似た System.Byte[] 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property マウス開いた手() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("マウス開いた手", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  モニタ切替 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property モニタ切替() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("モニタ切替", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  モノクロ変換 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property モノクロ変換() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("モノクロ変換", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  削除 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 削除() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("削除", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  原寸大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 原寸大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("原寸大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  右ボタン に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 右ボタン() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("右ボタン", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  広げる縮小 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 広げる縮小() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("広げる縮小", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  拡大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 拡大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("拡大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  新コピー に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 新コピー() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("新コピー", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  新保存 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 新保存() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("新保存", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  画像読込失敗 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 画像読込失敗() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("画像読込失敗", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  範囲PDF に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 範囲PDF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("範囲PDF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  範囲クリップ に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 範囲クリップ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("範囲クリップ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  範囲保存 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 範囲保存() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("範囲保存", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  縮小 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 縮小() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("縮小", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  落書き に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 落書き() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("落書き", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  落書き大 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 落書き大() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("落書き大", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  選択トリム に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 選択トリム() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("選択トリム", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  選択印刷 に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 選択印刷() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("選択印刷", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  閉じる に似た System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 閉じる() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("閉じる", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
