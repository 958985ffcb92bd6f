<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports デザイナで生成されたコード "


    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents GroupHeader2 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter2 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents txtT01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsuukaTettou As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox69 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox91 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox113 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox135 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox157 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox178 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line10 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line11 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtTNo01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtF01 As DataDynamics.ActiveReports.TextBox
#End Region

#Region "メンバー変数"
    Private _printTani As Boolean

    ''' <summary>
    ''' 施工日毎の鉄塔
    ''' </summary>
    Private _dtSylerex As DataTable
    ''' <summary>
    ''' V据付のデータテーブル
    ''' </summary>
    Private _dtV As DataTable
    ''' <summary>
    ''' G組立のデータテーブル
    ''' </summary>
    Private _dtG As DataTable
    ''' <summary>
    ''' E架線のデータテーブル
    ''' </summary>
    Private _dtE As DataTable
    ''' <summary>
    ''' Ad据付(下-碍支持物）のデータテーブル
    ''' </summary>
    Private _dtAd As DataTable
    ''' <summary>
    '''  Ae据付(上-碍支持物）のテーブル
    ''' </summary>
    Private _dtAe As DataTable
    ''' <summary>
    ''' A腕金取付のデータテーブル
    ''' </summary>
    Private _dtA As DataTable
    ''' <summary>
    ''' F碍子取付のデータテーブル
    ''' </summary>
    Private _dtFi As DataTable
    ''' <summary>
    ''' T特殊吊柱据付のデータテーブル
    ''' </summary>
    Private _dtT As DataTable
    ''' <summary>
    ''' Dip DIP作業のデータテーブル
    ''' </summary>
    Private _dtDip As DataTable
    ''' <summary>
    ''' L撤去のデータテーブル
    ''' </summary>
    Private _dtL As DataTable

#End Region
End Class
