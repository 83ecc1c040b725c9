' Builds the 中間検査申請書 third-page screen from a 申請書_中間検査申請書 entity. The constructor keeps the
' entity's 基本情報 and 中間検査申請書, fills the choice lists and grid combo columns, links each address
' search button to its fields, and finally loads 第三面 into the controls.
Option Strict On
Option Explicit On
Imports CALMETRO.Constants
Imports CALMETRO.Util


Partial Public Class 申請書作成画面_中間検査申請書_第三面

    Inherits MasterControl

#Region "プロパティ"

    ''' <summary>
    '''中間検査申請書
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property 中間検査申請書 As CALMETRO.Entity.中間検査申請書

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>     
    ''' <remarks></remarks>
    Public Sub New()
        ' Passes a new, empty entity, so the parameterless form still runs the whole setup.
        Me.New(New CALMETRO.Entity.申請書_中間検査申請書())
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="entity">中間検査申請書/param>  
    ''' <remarks></remarks>
    Public Sub New(entity As CALMETRO.Entity.申請書_中間検査申請書)
        '' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' 申請書_基本情報 のセット
        Me._申請書_基本情報 = entity.基本情報

        '中間検査申請書 のセット
        Me._中間検査申請書 = entity.中間検査申請書

        ComboBox_地名地番_都道府県.SetListItems("都道府県")
        ComboBox_住居表示_都道府県.SetListItems("都道府県")
        ComboBox_工事種別_建築物の区分.SetListItems("建築物の区分")

        ReBindCurrentProcessItems()

        With DataGridView_今回申請以前の中間検査
            ' The grid column is found by the designer column's name and cast with CType, which
            ' throws if that column is not a DataGridViewComboBoxColumn.
            .ComboBoxItemsAdd("検査機関", CType(.Columns(Me.申請する工事の概要_今回申請以前の中間検査_検査機関.Name), DataGridViewComboBoxColumn))
        End With

        With DataGridView_他の今回申請以前の中間検査
            .ComboBoxItemsAdd("検査機関", CType(.Columns(Me.他の今回申請以前の中間検査_検査機関.Name), DataGridViewComboBoxColumn))
        End With
        '住所検索ボタンのオブジェクト連結

        With Me.Button_地名地番_住所検索
            ' Each search button gets its own postal code, prefecture and text boxes, so the 地名地番
            ' and 住居表示 blocks never share fields.
            .LinkPostTextBox = Me.TextBox_地名地番_郵便番号
            .LinkComboBox = Me.ComboBox_地名地番_都道府県
            .LinkTextBox2 = Me.TextBox_地名地番_市区郡
            .LinkTextBox3 = Me.TextBox_地名地番_区町村
        End With

        With Me.Button_住居表示_住所検索
            .LinkPostTextBox = Me.TextBox_住居表示_郵便番号
            .LinkComboBox = Me.ComboBox_住居表示_都道府県
            .LinkTextBox2 = Me.TextBox_住居表示_市区郡
            .LinkTextBox3 = Me.TextBox_住居表示_区町村
        End With

        Me.Set特定工程マスタグループリスト(Me.ComboBox_特定工程_特定工程マスタグループ, Nothing)
        Me.Set特定工程マスタグループリスト(Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ, Nothing)
        Me.Set特定工程マスタグループリスト(Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ, Nothing)

        ' Runs last, after every list and column above has been filled.
        Me.SetValues(Me._中間検査申請書.第三面)

    End Sub

#End Region

End Class
