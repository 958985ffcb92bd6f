''' <summary>電力線データ グリッドの列インデックス（0 は Key）</summary>
Friend Enum PowerLine
    種別_1 = 1
    サイズ_2 = 2
    弾性係数SI_3 = 3
    弾性係数CGS_4 = 4
    線膨張係数_5 = 5
    合計断面積_6 = 6
    直径_7 = 7
    重量_8 = 8
    張力SI_9 = 9
    張力CGS_10 = 10
End Enum
