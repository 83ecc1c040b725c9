' Keeps three XML index files in step with the current 申請書 and runs a consistency check through a
' shared dialog. Each Update method loads its file, or starts a new document with the expected
' root when the file is missing. It then finds or creates the record keyed by IDs taken from 申請書,
' overwrites the fields that can change, and saves the whole document back to the same path.
' Update検査予定インデックス first carries 表示期限日 values over from the stored records, then deletes and
' rebuilds them. 整合性チェック validates a temporary XML copy of 申請書 and shows the messages in a dialog
' that can call the check again.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text
Imports System.Xml.XPath

Partial Public Class RequestInputControl
    Inherits CALMETRO.MasterControl
    Implements 物件更新IF    'クレーム修正 【千葉】物件情報が更新できない


    ''' <summary>
    ''' 物件情報を更新します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Update物件インデックス()    'クレーム修正 【千葉】物件情報が更新できない

        ' When the file is missing, the document starts with only the 物件一覧 root so the XPath
        ' lookup below has something to search; the file itself is first written by the Save at
        ' the end.
        Dim doc As XDocument
        Dim fname As String = AppSettings.GetFilePath_物件インデックス()
        If Not File.Exists(fname) Then
            doc = New XDocument()
            doc.Add(New XElement("物件一覧"))
        Else
            doc = XDocument.Load(fname)
        End If

        'docの物件ID要素を取得、存在しなければ作成
        '物件IDの要素を取得
        Dim query As String
        Dim element As XElement
        ' The 物件 record is matched by 申請書ID, not 物件ID, so each form gets its own entry; the ID is
        ' placed between single quotes inside the XPath.
        query = String.Format("物件一覧/物件[申請書ID='{0}']", 申請書.物件インデックス.申請書ID)
        element = doc.XPathSelectElement(query)
        ' The identity fields are written only when the record is created, and later calls never
        ' change them; the empty elements are added so that the Element(...).Value assignments
        ' below always find their target.
        If element Is Nothing Then
            '新規作成
            element = New XElement("物件")
            element.Add(New XElement("物件ID", 申請書.物件インデックス.物件ID))
            element.Add(New XElement("物件名", 申請書.物件インデックス.物件名))
            element.Add(New XElement("区分", 申請書.物件インデックス.区分))
            element.Add(New XElement("申請書ID", 申請書.物件インデックス.申請書ID))
            element.Add(New XElement("申請区分", 申請書.物件インデックス.申請区分))
            element.Add(New XElement("申請書種別", 申請書.物件インデックス.申請書種別))        '強制執行申請書でも物件追加したのに建物情報に出てこない
            element.Add(New XElement("代表者名"))
            element.Add(New XElement("代理者名"))
            element.Add(New XElement("設計者名"))
            element.Add(New XElement("住所_都道府県"))
            element.Add(New XElement("住所_市区郡"))
            element.Add(New XElement("住所_区町村"))
            element.Add(New XElement("住所_番地"))
            element.Add(New XElement("最終更新日"))
            ' お知らせ表示フラグ is set to 1 only on creation; updates leave it as it is.
            element.Add(New XElement("お知らせ表示フラグ", 1))        'お知らせ表示フラグを表示してあげる追加する
            doc.Element("物件一覧").Add(element)
        End If

        '要素の各情報を更新
        element.Element("代表者名").Value = 申請書.物件インデックス.代表者名
        element.Element("代理者名").Value = 申請書.物件インデックス.代理者名
        element.Element("設計者名").Value = 申請書.物件インデックス.設計者名
        element.Element("住所_都道府県").Value = 申請書.物件インデックス.住所_都道府県
        element.Element("住所_市区郡").Value = 申請書.物件インデックス.住所_市区郡
        element.Element("住所_区町村").Value = 申請書.物件インデックス.住所_区町村
        element.Element("住所_番地").Value = 申請書.物件インデックス.住所_番地
        ' The yyyyMMddHHmmss format gives a 14-digit local timestamp that sorts correctly as text.
        element.Element("最終更新日").Value = DateTime.Now.ToString("yyyyMMddHHmmss")


        ' Save rewrites the whole file with the modified document.
        doc.Save(fname)

    End Sub

    ''' <summary>
    ''' 申請書インデックスを更新します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Update申請書インデックス()

        Dim doc As XDocument
        Dim fname As String = AppSettings.GetIndexFilePath()
        If Not File.Exists(fname) Then
            doc = New XDocument()
            doc.Add(New XElement("申請書一覧"))
        Else
            doc = XDocument.Load(fname)
        End If

        'docの物件ID要素を取得、存在しなければ作成
        '物件IDの要素を取得
        Dim query As String
        Dim element As XElement
        ' Unlike the 物件 index, this file keys its top-level 物件 by 物件ID, and each form sits under a
        ' child named after the 区分, giving 申請書一覧/物件/区分名/申請書.
        query = String.Format("申請書一覧/物件[物件ID='{0}']", 申請書.申請書インデックス.物件ID)
        element = doc.XPathSelectElement(query)
        If element Is Nothing Then
            '新規作成
            element = New XElement("物件")
            element.Add(New XElement("物件ID", 申請書.申請書インデックス.物件ID))
            element.Add(New XElement("物件名", 申請書.申請書インデックス.物件名))

            doc.Element("申請書一覧").Add(element)
        End If

        '区分の要素を取得

        Dim 区分 As String = GlobalConst.Get区分名(申請書.申請書インデックス.区分)

        ' The 区分 name from GlobalConst.Get区分名 is used directly as an element name, so it must be a
        ' valid XML name or the XElement constructor throws.
        Dim element_kubun As XElement = element.Element(区分)
        If element_kubun Is Nothing Then
            element_kubun = New XElement(区分)
            element_kubun.Add(New XElement("代表者名"))
            element.Add(element_kubun)
        End If
        ' 代表者名 is overwritten on every call, so it shows the value from the last form saved under
        ' that 区分.
        element_kubun.Element("代表者名").Value = 申請書.申請書インデックス.代表者名

        '申請書IDをもとに、エレメント検索
        query = String.Format("申請書[申請書ID='{0}']", 申請書.申請書インデックス.申請書ID)
        Dim element_form As XElement = element_kubun.XPathSelectElement(query)
        ' A new form's 申請書名 gets a count suffix based on the forms of the same 申請書種別 already under
        ' this 区分: with none, there is no suffix; with two, the suffix is " (3)".
        If element_form Is Nothing Then
            '申請書種別別に登録件数を取得し、申請書名設定
            query = String.Format("申請書[申請書種別='{0}']", 申請書.申請書インデックス.申請書種別)
            Dim cntElements As Integer = element_kubun.XPathSelectElements(query).Count
            Dim form_name As String = GlobalConst.Get申請書種別名(申請書.申請書インデックス.申請区分, 申請書.申請書インデックス.申請書種別)

            If cntElements > 0 Then form_name &= String.Format(" ({0})", cntElements + 1)
            '見つからなければ新規作成
            element_form = New XElement("申請書")
            element_form.Add(New XElement("申請書ID", 申請書.申請書インデックス.申請書ID))
            element_form.Add(New XElement("申請書名", form_name))
            element_form.Add(New XElement("申請区分", 申請書.申請書インデックス.申請区分))
            element_form.Add(New XElement("申請書種別", 申請書.申請書インデックス.申請書種別))        'クレーム対応
            element_form.Add(New XElement("申請日"))
            element_form.Add(New XElement("備考"))
            element_form.Add(New XElement("作成日"))

            element_kubun.Add(element_form)
        End If

        '要素の各情報を更新
        element_form.Element("申請日").Value = If(申請書.申請書インデックス.申請日 Is Nothing, String.Empty, 申請書.申請書インデックス.申請日.Value.ToString("yyyyMMdd"))
        element_form.Element("備考").Value = 申請書.申請書インデックス.備考
        element_form.Element("作成日").Value = If(申請書.申請書インデックス.作成日 Is Nothing, String.Empty, 申請書.申請書インデックス.作成日.Value.ToString("yyyyMMddHHmmss"))

        doc.Save(fname)

    End Sub


    ''' <summary>
    ''' Rebuilds every 検査予定 record for this 申請書ID and 区分: one per dated 特定工程 entry when 工程チェック is
    ''' not "0", plus one for 工事完了予定年月日.
    ''' </summary>
    Public Sub Update検査予定インデックス()


        '2次までの工程については、ユーザーが入力しない項目
        '（検査申請の各項目が毎回、ユーザー入力している）
        '検査申請書を除いて申請書をインデックスに登録した際に、各工程の検査予定を作成する。
        If 申請書.基本情報.申請書種別.Value <> GlobalConst.申請書種別.確認申請書 AndAlso
           申請書.基本情報.申請書種別.Value <> GlobalConst.申請書種別.計画変更確認申請書 Then Exit Sub

        '表示する区分の名前を取得
        Dim 区分 = GlobalConst.Get区分名(申請書.基本情報.区分)

        'XMLデータを取得し、更新する
        Dim doc As XDocument
        Dim fname As String = AppSettings.GetFilePath_検査予定インデックス()
        If Not File.Exists(fname) Then
            doc = New XDocument()
            doc.Add(New XElement("検査予定一覧"))
        Else
            doc = XDocument.Load(fname)
        End If

        ' This first pass sets 表示期限日 for each entry from the stored record with the same 申請書ID, 区分
        ' and 番号, and it must run before those records are deleted. With no record, it takes
        ' 予定年月日. If the stored 予定年月日 is unchanged, the stored 表示期限日 is kept. If 予定年月日 changed, an
        ' earlier stored 表示期限日 is raised to the new date: a stored day 10 and a new day 20 give
        ' 20, but a new day 5 keeps 10.
        For Each entity_特定工程工事終了予定年月日 In 申請書.検査予定インデックス.特定工程工事終了予定年月日

            ' 番号 is compared as text, so it must be written the same way as in the records added
            ' below.
            Dim element = From tb In doc.Elements(XName.Get("検査予定一覧", "")).Elements(XName.Get("検査予定", "")) Where tb.<申請書ID>.Value = 申請書.基本情報.申請書ID And tb.<区分>.Value = 区分 And tb.<番号>.Value = entity_特定工程工事終了予定年月日.番号.Value.ToString

            If Not element Is Nothing AndAlso element.Count > 0 Then
                If entity_特定工程工事終了予定年月日.予定年月日 <> ValDate(element(0).Elements(XName.Get("予定年月日", "")).Value.ToString) Then
                    If ValDate(element(0).Elements(XName.Get("表示期限日", "")).Value.ToString) < entity_特定工程工事終了予定年月日.予定年月日 Then
                        entity_特定工程工事終了予定年月日.表示期限日 = entity_特定工程工事終了予定年月日.予定年月日
                        Continue For
                    End If
                End If
                entity_特定工程工事終了予定年月日.表示期限日 = ValDate(element(0).Elements(XName.Get("表示期限日", "")).Value.ToString)
            Else
                entity_特定工程工事終了予定年月日.表示期限日 = entity_特定工程工事終了予定年月日.予定年月日
            End If
        Next

        ' The same carry-over rule applies to the single 完了検査 record, which is matched by 業務 name
        ' instead of 番号; GoTo SKIP acts like Continue For here.
        With 申請書.検査予定インデックス
            Dim element = doc.Elements(XName.Get("検査予定一覧", "")).Elements(XName.Get("検査予定", "")).Where(Function(tb) tb.<申請書ID>.Value = 申請書.基本情報.申請書ID _
                                                                                      And tb.<区分>.Value = 区分 _
                                                                                      And (tb.<業務>.Value = GlobalConst.Get検査業務名(GlobalConst.申請書種別.完了検査申請書)))

            If Not element Is Nothing AndAlso element.Count > 0 Then
                If .工事完了予定年月日 <> ValDate(element.<予定年月日>.Value.ToString) Then
                    If ValDate(element.<表示期限日>.Value.ToString) < .工事完了予定年月日 Then
                        .表示期限日 = .工事完了予定年月日
                        GoTo SKIP
                    End If
                End If
                .表示期限日 = ValDate(element.<表示期限日>.Value.ToString)
            Else
                .表示期限日 = .工事完了予定年月日
            End If
        End With
SKIP:

        '先に削除しておく
        Dim existselements = doc.XPathSelectElements(String.Format("検査予定一覧/検査予定[申請書ID='{0}' and 区分='{1}']", 申請書.基本情報.申請書ID, 区分))


        ' Every existing record for this 申請書ID and 区分, both 中間 and 完了, is removed after the
        ' carry-over passes have read them and before they are re-added, so repeated saves do not
        ' pile up duplicates.
        If Not existselements Is Nothing AndAlso existselements.Count > 0 Then
            existselements.Remove()
        End If

        Dim 工程チェック As String = String.Empty

        ' 工程チェック is read from a different 面 depending on the concrete entity type for each 区分; for
        ' a 区分 not listed it stays empty, which differs from "0", so the 特定工程 records are still
        ' written.
        Select Case 申請書.基本情報.区分
            Case GlobalConst.区分.建築物
                工程チェック = CType(申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.特定工程工事終了予定年月日チェック
            Case GlobalConst.区分.昇降機
                工程チェック = CType(申請書, Entity.申請書_確認申請書_昇降機).確認申請書_昇降機.第二面.特定工程工事終了予定年月日チェック
            Case GlobalConst.区分.工作物
                工程チェック = CType(申請書, Entity.申請書_確認申請書_工作物).確認申請書_工作物.第二面.特定工程工事終了予定年月日チェック
            Case GlobalConst.区分.工作物２
                工程チェック = CType(申請書, Entity.申請書_確認申請書_工作物2).確認申請書_工作物2.第二面.特定工程工事終了予定年月日チェック
            Case GlobalConst.区分.昇降機以外の建築設備
                工程チェック = CType(申請書, Entity.申請書_確認申請書_昇降機以外の建築設備).確認申請書_昇降機以外の建築設備.第二面.特定工程工事終了予定年月日チェック
        End Select

        If 工程チェック <> "0" Then
            ' Entries without 予定年月日 are skipped, and the rest are added in ascending date order.
            For Each entity_特定工程工事終了予定年月日 In 申請書.検査予定インデックス.特定工程工事終了予定年月日.Where(Function(p) p.予定年月日 IsNot Nothing).OrderBy(Function(p) p.予定年月日.Value)

                Dim element As New XElement("検査予定")
                element.Add(New XElement("物件ID", 申請書.検査予定インデックス.物件ID))
                element.Add(New XElement("物件名", 申請書.検査予定インデックス.物件名))
                element.Add(New XElement("区分", 区分))
                element.Add(New XElement("申請書ID", 申請書.基本情報.申請書ID))
                element.Add(New XElement("申請区分", 申請書.基本情報.申請区分))
                element.Add(New XElement("申請書種別", 申請書.基本情報.申請書種別))        'クレーム対応

                ' These records carry the 中間検査申請書 業務 name together with 番号 and 特定工程; 番号 is the key
                ' the first pass uses on the next save.
                element.Add(New XElement("業務", GlobalConst.Get検査業務名(GlobalConst.申請書種別.中間検査申請書)))

                element.Add(New XElement("番号", entity_特定工程工事終了予定年月日.番号.Value.ToString))
                element.Add(New XElement("予定年月日", entity_特定工程工事終了予定年月日.予定年月日.Value.ToString("yyyyMMdd")))
                element.Add(New XElement("表示期限日", entity_特定工程工事終了予定年月日.表示期限日.Value.ToString("yyyyMMdd")))
                element.Add(New XElement("特定工程", entity_特定工程工事終了予定年月日.特定工程))

                element.Add(New XElement("申請日", If(申請書.申請書インデックス.申請日 Is Nothing, String.Empty, 申請書.申請書インデックス.申請日.Value.ToString("yyyyMMdd"))))
                element.Add(New XElement("作成日", If(申請書.申請書インデックス.作成日 Is Nothing, String.Empty, 申請書.申請書インデックス.作成日.Value.ToString("yyyyMMddHHmmss"))))

                doc.Element("検査予定一覧").Add(element)
            Next

        End If

        ' The 完了 record is written only when 工事完了予定年月日 is set; its 番号 and 特定工程 stay empty because
        ' the lookup uses 業務 instead.
        If Not (申請書.検査予定インデックス.工事完了予定年月日 Is Nothing) Then
            Dim element As New XElement("検査予定")
            element.Add(New XElement("物件ID", 申請書.検査予定インデックス.物件ID))
            element.Add(New XElement("物件名", 申請書.検査予定インデックス.物件名))
            element.Add(New XElement("区分", 区分))
            element.Add(New XElement("申請書ID", 申請書.基本情報.申請書ID))
            element.Add(New XElement("申請区分", 申請書.基本情報.申請区分))
            element.Add(New XElement("申請書種別", 申請書.基本情報.申請書種別))        'クレーム対応

            element.Add(New XElement("業務", GlobalConst.Get検査業務名(GlobalConst.申請書種別.完了検査申請書)))
            element.Add(New XElement("番号"))
            element.Add(New XElement("予定年月日", 申請書.検査予定インデックス.工事完了予定年月日.Value.ToString("yyyyMMdd")))
            element.Add(New XElement("表示期限日", 申請書.検査予定インデックス.表示期限日.Value.ToString("yyyyMMdd")))
            element.Add(New XElement("特定工程"))
            element.Add(New XElement("申請日", If(申請書.申請書インデックス.申請日 Is Nothing, String.Empty, 申請書.申請書インデックス.申請日.Value.ToString("yyyyMMdd"))))
            element.Add(New XElement("作成日", If(申請書.申請書インデックス.作成日 Is Nothing, String.Empty, 申請書.申請書インデックス.作成日.Value.ToString("yyyyMMddHHmmss"))))

            doc.Element("検査予定一覧").Add(element)
        End If

        ' The rebuilt document replaces the file.
        doc.Save(fname)

    End Sub



    ''' <summary>
    ''' One dialog is shared through the Shared field and created on first use; it is created again
    ''' if it was disposed, so access after CloseValidateDialog yields a fresh dialog.
    ''' </summary>
    Private Shared ReadOnly Property ValidateDialog() As 整合性チェックエラーダイアログ
        Get
            If _validateDialog Is Nothing OrElse _validateDialog.IsDisposed Then
                _validateDialog = New 整合性チェックエラーダイアログ

            End If
            Return _validateDialog
        End Get
    End Property

    ''' <summary>
    ''' Closes and disposes the dialog but keeps the field; the IsDisposed check in ValidateDialog
    ''' handles the later re-creation.
    ''' </summary>
    Public Sub CloseValidateDialog()

        If _validateDialog Is Nothing Then Return
        _validateDialog.Close()
        _validateDialog.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True when any message was produced and False when the check found nothing, so True
    ''' means there are problems to show.
    ''' </summary>
    Private Function 整合性チェック(outputType As GlobalConst.申請書作成種別) As Boolean

        Dim result = False

        InputPanel.Focus()

        Dim path = AppSettings.GetTempFilePath()

        ' The entity is saved to a temporary file and loaded back, so ValidateManager checks the
        ' same XML form that a normal save produces.
        SaveEntityToXml(path, String.Empty, False, 申請書)

        Dim validatedoc = XDocument.Load(path)
        Dim manager = New ValidateManager(ValidateManager.EventType.Normal, 申請書.基本情報)
        Dim stb = manager.Validate(validatedoc.Element("申請書"))

        ' stb2 collects the converted and extra-check messages, and
        ' ObsoleteManager.ConvertItemName then replaces it with a new builder.
        Dim stb2 As New StringBuilder()
        整合性チェック_メッセージ変換(stb, stb2)
        追加整合性チェック(stb, stb2, False)

        stb2 = ObsoleteManager.ConvertItemName(申請書.基本情報, stb2)

        If stb.Length > 0 OrElse stb2.Length > 0 Then

            ' The text up to the first NewLine of the first non-empty buffer is mapped to a menu
            ' row and clicked, which moves the input view to the first reported item.
            If stb.Length > 0 Then
                Dim row = getRowIndex(stb.ToString().Substring(0, stb.ToString().IndexOf(Environment.NewLine)))
                ControlMenuCellClick(1, row)
            ElseIf stb2.Length > 0 Then
                Dim row = getRowIndex(stb2.ToString().Substring(0, stb2.ToString().IndexOf(Environment.NewLine)))
                ControlMenuCellClick(1, row)
            End If

            ' The callbacks let the dialog run this check again and open the print dialog; the
            ' dialog is shown modeless with this control as owner, only if it is not already
            ' visible, and its messages are replaced on every call.
            ValidateDialog.OutputType = outputType

            ValidateDialog.整合性チェック = AddressOf 整合性チェック

            ValidateDialog.印刷ダイアログ表示 = AddressOf 印刷ダイアログ表示

            If Not ValidateDialog.Visible Then

                ValidateDialog.Show(Me)
            End If

            ValidateDialog.SetMessages(stb.ToString(), stb2.ToString)
            result = True

        Else

            ' The field is tested directly instead of through ValidateDialog, so a clean result
            ' never creates a dialog just to clear it.
            If _validateDialog IsNot Nothing AndAlso _validateDialog.IsDisposed = False Then
                ValidateDialog.ClearMessages()
            End If
        End If

        ' The temporary file is deleted whether or not messages were found.
        File.Delete(path)

        Return result

    End Function

End Class
