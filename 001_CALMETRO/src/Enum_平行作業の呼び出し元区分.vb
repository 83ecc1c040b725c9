''' <summary>
''' マスタ登録ダイアログの呼び出し元区分。0 は入力内容を適用するだけの呼び出しで、それ以外は呼び出し元の GlobalConst.区分 の値。
''' </summary>
Public Enum Enum_平行作業の呼び出し元区分
    適用 = 0
    創建渡 = GlobalConst.区分.建築物
    通常_EV_ESC = GlobalConst.区分.昇降機
    通常_工作物 = GlobalConst.区分.工作物
    適用_工作物 = GlobalConst.区分.工作物２
    適用_EV_ESC = GlobalConst.区分.昇降機以外の建築設備
End Enum
