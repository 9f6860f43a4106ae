' Stand-in for the host SDK's match keys.

''' <summary>
''' The keys under which the host remembers which line item of an estimate stands for each rate.
''' A key is written as its enum's name and its own, e.g. "人件費.普通作業員".
''' </summary>
Public Class PluginCompare

    Public Enum 人件費
        土木一般世話役
        トンネル特殊工
        特殊作業員
        普通作業員
    End Enum

    Public Enum 運転単価
        クラムシェル運転
        ラフテレーンクレーン賃料
        小型バックホウ運転
        やぐら設置損料
    End Enum

    Public Enum 材料費
        諸雑費
    End Enum

End Class
