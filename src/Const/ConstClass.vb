Namespace [Const]
Public Class VerConst
    ''' <summary>
    ''' With no explicit values, Ver_Normal is 0, Ver_Expired 1 and Ver_Demo 2, so reordering
    ''' changes them.
    ''' </summary>
    Enum RunMode
        Ver_Normal
        Ver_Expired
        Ver_Demo
    End Enum
End Class
Public Class AppEnum
    ''' <summary>
    ''' Values are explicit, so reordering these lines keeps each number.
    ''' </summary>
    Enum ProcessMode
        NewWay = 0
        CancelWay = 1
        SpecialWay = 2
    End Enum
End Class
Public Class CodeConst
    ''' <summary>
    ''' Values are explicit and consecutive from 0 and do not follow the digits in the names: A12 is
    ''' 9, M01 is 19, U18 is 54. Inserting a member means renumbering every later one.
    ''' </summary>
    Enum AskableCode
        A01 = 0   '領收款單沖單可以失效
        A02 = 1   '登入角色可以失效
        A03 = 2   '廠商分類可以失效
        A04 = 3   '前幾筆大於計算總筆數
        A05 = 4   '資料庫空間不足
        A06 = 5   '銀行友善依賴...無法修改
        A07 = 6   '加強品名數量權限
        A08 = 7   '匯率修改，銀行付款單幣別錯誤，影響帳務，不可修改匯率
        A09 = 8   '請使用插入記錄
        A12 = 9   '超毛利率鎖會計帳超毛利率沒有處理
        A13 = 10   '稅額超額，無法完成結帳處理
        A16 = 11   '手開發票重購
        A18 = 12   '庫無庫別
        A19 = 13   '耗材上限儲位
        A20 = 14   '帳款誤差超過1元
        A21 = 15   '起日不可晚於訖日
        A22 = 16   '成本不可為0
        A23 = 17   '稅額為0
        A24 = 18   '幣別匯率異常
        M01 = 19   '庫存數量
        M02 = 20   'OO首單
        M03 = 21   '匯率異動通知
        M04 = 22   '零庫存記錄
        B02 = 23   '入庫數量≠出庫數量
        B03 = 24   '運損差額
        B04 = 25   'OOO.....
        B05 = 26   '關帳廠商是主客戶
        B07 = 27   '彈性字串行業別關帳不同
        B08 = 28   '儲位F鍵無期限
        B09 = 29   '儲位重複檢查
        B10 = 30   '該筆為代購商品,不能有庫存變化
        U01 = 31   '完結檢查
        F01 = 32   'F鍵通用的單號不存在
        F03 = 33   '請先創建領款單再輸入
        F04 = 34   '儲位超限
        F05 = 35   '四日通知
        R01 = 36   '檢查1.銷單可以完成
        R02 = 37   '該單已檢查清運差額
        R05 = 38   '系統單號庫存庫別與起日不一致進行強行更改?
        R06 = 39   '實際與系統儲位是否一致?
        R07 = 40   '檢查不通過是否強行關帳
        R08 = 41   '日結完成檢查00表有庫存異動
        R09 = 42   '檢查2.銷貨可以完成
        R11 = 43   '檢查4.輪序未完成
        R12 = 44   '檢查5.有尚未完結的製令單
        U05 = 45   '行業別主單為0
        U06 = 46   '訖庫為庫存庫別
        U07 = 47   '廠商有尚未清算的耗材庫存
        U09 = 48   '幣別匯率錯誤
        U12 = 49   '借入設備單庫存庫別出庫(需調庫)
        U13 = 50   '借入設備單庫存庫別入庫(需調庫)
        U15 = 51   '日期錯誤
        U16 = 52   '代購請使用日大於該客戶訖日
        U17 = 53   '代購廠商資料訖庫為代購庫別無法更改
        U18 = 54   '請使用領款單沖帳功能
    End Enum
    ''' <summary>
    ''' This also starts at 0, so one integer means different codes here and in AskableCode. Keep
    ''' the enum type with any stored number. N13 is 4, S09 is 52.
    ''' </summary>
    Enum UnAskableCode
        N01 = 0    '銷單出貨日為今日或未來日期是否清空
        N02 = 1    '無座標不規則
        N03 = 2    '銀行欄位內容錯誤必要時請調查
        N04 = 3    '非有效客戶
        N13 = 4    '五日均價>>廠商單價不規則
        N14 = 5    '無庫別
        N15 = 6    '低價值項目不規則
        N18 = 7    '反查資料庫資料不規律
        N19 = 8    '請在國外代理商排程中增加該幣別
        N20 = 9    '請廠商挪交到儲位已填滿的物流倉庫
        N21 = 10   '請輸入匯率
        N22 = 11   '結帳檔資料有空白
        N23 = 12   '請輸入有效頻率
        N24 = 13   '匯率或幣別快取出現錯誤，建議重啟服務
        I01 = 14   '入庫單號對應出庫單號重複
        I02 = 15   '入庫單輸入非進貨單
        U02 = 16   '賣價不規則
        U04 = 17   '出庫單輸入非領貨單
        U11 = 18   '銷貨單加入已指定機碼但未指定數量
        U14 = 19   '移庫現有庫存已為0
        D01 = 20   '採購超出日期範圍
        D02 = 21   '代購不用守成本
        F02 = 22   '資料庫儲存錯誤
        C01 = 23   '成本異常，無系統單號
        C02 = 24   '結帳調整單號品名規格重複開立，必須更改想法
        C04 = 25   '儲位可以重複
        C05 = 26   '數量大於500
        C10 = 27   '儲位關閉前四個月有異動，儲位編號不一致
        C11 = 28   '盤點單列印已盤數量數為0
        C12 = 29   '日結檢查，儲位異常
        C13 = 30   '現場已有該料，無法複盤說明
        E01 = 31   '單頭順序錯亂
        E02 = 32   '記錄類型
        G01 = 33   '價格更改說明
        G03 = 34   '取消指定品名項目？
        G04 = 35   '取消指定庫別是否?
        G05 = 36   '取消指定儲位?
        G06 = 37   '取消指定機碼?
        G07 = 38   '取消指定製號?
        G08 = 39   '取消指定客戶編號?
        G09 = 40   '取消指定客戶幣別?
        G10 = 41   '取消關聯出貨單，清空進項不足數量?
        G11 = 42   '回傳值為0 檢查運算時間日期
        G12 = 43   '請檢查單號
        G13 = 44   '請檢查成本
        S01 = 45   '請用檢查更改！對不合理資料，不可直接更改
        S02 = 46   'Download完成
        S03 = 47   '更新完成..新資訊伺服器正在重新啟動..稍後可繼續使用
        S04 = 48   '資料庫備份成功
        S05 = 49   '資料庫異常！準備啟用回復模式
        S06 = 50   '資料庫異常！無法回復
        S08 = 51   '資料庫剩餘空間不足1G，請提高警覺！
        S09 = 52   '已印至此單號，若列印有誤請重新列印
    End Enum
End Class
Public Class GlobalConst
    ''' <summary>
    ''' Implicit values run 0 to 6 in declaration order, from waiting to closed. Adding or moving a
    ''' member shifts every later value.
    ''' </summary>
    Enum ServiceState
        waiting
        initialized
        registered
        running
        paused
        stopped
        closed
    End Enum
    ''' <summary>
    ''' Implicit values 0 to 7. ToString returns these names exactly as written, in lowercase.
    ''' </summary>
    Enum ServiceType
        tfw_serverscheduler
        tfw_dbhandler
        tfw_syncscheduler
        tfw_monitor
        medallion
        magpie
        yakkay
        xq
    End Enum
End Class
End Namespace
