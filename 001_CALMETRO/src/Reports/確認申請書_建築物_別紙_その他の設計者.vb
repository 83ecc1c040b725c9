Namespace Reports
''' <summary>
''' 確認申請書（建築物）の別紙（その他の設計者）。第二面が [1]～[3] を印字するので 4 件目から並べる。
''' 様式も処理も昇降機の別紙と同じなので、それを引き継ぐ。
''' </summary>
Public Class 確認申請書_建築物_別紙_その他の設計者
    Inherits 確認申請書_昇降機_別紙_その他の設計者
End Class
End Namespace
