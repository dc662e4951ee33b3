' Loads a report layout from a resource and binds its sections and controls to typed fields so
' code can reach them. The constructor sets every field to Nothing and then calls
' InitializeLayout. InitializeLayout loads the layout, takes the layout's data source as an XML
' source, looks up five sections by name and casts each control by its position within its
' section. Every control field therefore depends on the order of controls stored in the layout.
' The group header section is looked up, but none of its controls are bound.
#Region " Active Report File "

''' <summary>
''' Inherits from ActiveReport, which supplies the LoadLayout, Sections and DataSource members that
''' InitializeLayout relies on.
''' </summary>
Public NotInheritable Class GroupedListReport
	Inherits DataDynamics.ActiveReports.ActiveReport

#Region " Report Fields "

	''' <summary>
	''' These are declared WithEvents so that assigning them in InitializeLayout attaches any
	''' Handles methods. No section event reaches this class before that assignment.
	''' </summary>
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
	Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
	Private WithEvents Detail As DataDynamics.ActiveReports.Detail
	Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

	''' <summary>
	''' After InitializeLayout this refers to the same object as the report's DataSource, not a
	''' copy, so callers can configure the report's data through it.
	''' </summary>
	Public ReportData As DataDynamics.ActiveReports.DataSources.XMLDataSource

	''' <summary>
	''' Each control field below gets its value only from its position in a section's Controls
	''' collection. Its name plays no part in which control it receives.
	''' </summary>
	Private labelJianChaDanWei_baojianMingCheng As DataDynamics.ActiveReports.Label
	Private labelJianChaDanWei_shiduanMingCheng As DataDynamics.ActiveReports.Label
	Private labelJianChaDanWei_cuowumingcheng As DataDynamics.ActiveReports.Label
	Private labelJianChaYiYuanXingMing_Value As DataDynamics.ActiveReports.Label
	Private textJianChaYiYuanXingMing_Value As DataDynamics.ActiveReports.TextBox
	Private labelDianTiZiYuanHao_Value As DataDynamics.ActiveReports.Label
	Private labelJianChaRiQi_Value As DataDynamics.ActiveReports.Label
	Private labelJianChaShiCi_Value As DataDynamics.ActiveReports.Label
	Private labelXingBie_Value As DataDynamics.ActiveReports.Label
	Private labelShouJinJianTime_Value As DataDynamics.ActiveReports.Label
	Private textShouJinJianTime_Value As DataDynamics.ActiveReports.TextBox
	Private labelShouJinJianNeiRong_Value As DataDynamics.ActiveReports.Label
	Private textShouJinJianNeiRong_Value As DataDynamics.ActiveReports.TextBox
	Private line1 As DataDynamics.ActiveReports.Line
	Private textJianChaShiDuan_jianchashijianduan As DataDynamics.ActiveReports.TextBox
	Private textReXian1_jianchaxiangmudaima_Value As DataDynamics.ActiveReports.TextBox
	Private TextBox1 As DataDynamics.ActiveReports.TextBox
	Private textReXian1_yingxiangjianchanr_Value As DataDynamics.ActiveReports.TextBox
	Private textReXian1_baocunshijiancd_Value As DataDynamics.ActiveReports.TextBox
	Private textReXian1_yingxianghexirq_Value As DataDynamics.ActiveReports.TextBox
	Private textReXian1_yingxianghexisj_Value As DataDynamics.ActiveReports.TextBox
	Private textReXian1_baocunshijianqd_Value As DataDynamics.ActiveReports.TextBox
	Private textReXian1_yingxianghexiwz_Value As DataDynamics.ActiveReports.TextBox
	Private line2 As DataDynamics.ActiveReports.Line
	Private labelZhuYiShiXiang_Caption As DataDynamics.ActiveReports.Label
	Private textReXian1_cunfangwenjianj_Value As DataDynamics.ActiveReports.TextBox
	Private textReXian1_Value As DataDynamics.ActiveReports.TextBox
	Private textJianChaDanWei_cuowumingcheng As DataDynamics.ActiveReports.TextBox
	Private textJianChaShiPinView_jianchashoufashijian As DataDynamics.ActiveReports.TextBox
	Private labelZhanCaiBu_Caption As DataDynamics.ActiveReports.Label
	Private ReXian1_Caption As DataDynamics.ActiveReports.Label
	Private textJianChaShiPinView_jianchashoufariqi As DataDynamics.ActiveReports.TextBox
	Private line3 As DataDynamics.ActiveReports.Line

#End Region

	''' <summary>
	''' Fields are Nothing until InitializeLayout returns. Any exception from loading or casting
	''' propagates out of New, so no half-bound instance is returned.
	''' </summary>
	Public Sub New()
		PageHeader = Nothing
		GroupHeader1 = Nothing
		Detail = Nothing
		GroupFooter1 = Nothing
		PageFooter = Nothing

		ReportData = Nothing
		labelJianChaDanWei_baojianMingCheng = Nothing
		labelJianChaDanWei_shiduanMingCheng = Nothing
		labelJianChaDanWei_cuowumingcheng = Nothing
		labelJianChaYiYuanXingMing_Value = Nothing
		textJianChaYiYuanXingMing_Value = Nothing
		labelDianTiZiYuanHao_Value = Nothing
		labelJianChaRiQi_Value = Nothing
		labelJianChaShiCi_Value = Nothing
		labelXingBie_Value = Nothing
		labelShouJinJianTime_Value = Nothing
		textShouJinJianTime_Value = Nothing
		labelShouJinJianNeiRong_Value = Nothing
		textShouJinJianNeiRong_Value = Nothing
		line1 = Nothing
		textJianChaShiDuan_jianchashijianduan = Nothing
		textReXian1_jianchaxiangmudaima_Value = Nothing
		TextBox1 = Nothing
		textReXian1_yingxiangjianchanr_Value = Nothing
		textReXian1_baocunshijiancd_Value = Nothing
		textReXian1_yingxianghexirq_Value = Nothing
		textReXian1_yingxianghexisj_Value = Nothing
		textReXian1_baocunshijianqd_Value = Nothing
		textReXian1_yingxianghexiwz_Value = Nothing
		line2 = Nothing
		labelZhuYiShiXiang_Caption = Nothing
		textReXian1_cunfangwenjianj_Value = Nothing
		textReXian1_Value = Nothing
		textJianChaDanWei_cuowumingcheng = Nothing
		textJianChaShiPinView_jianchashoufashijian = Nothing
		labelZhanCaiBu_Caption = Nothing
		ReXian1_Caption = Nothing
		textJianChaShiPinView_jianchashoufariqi = Nothing
		line3 = Nothing

		' This must stay the last step. Moving the Nothing assignments after this call would wipe
		' out every binding it makes.
		InitializeLayout()
	End Sub

	''' <summary>
	''' This method is public and has no guard, so calling it again reloads the layout and reassigns
	''' every field to the newly loaded sections and controls.
	''' </summary>
	Public Sub InitializeLayout()
		' The resource name must match exactly, and the type argument tells LoadLayout where to
		' look for it. All later lookups assume that this layout has loaded.
		LoadLayout(Me.GetType(), "WorkTools.Report.VideoAnalysis.rpx")

		' CType throws InvalidCastException if the layout's data source is some other type. If the
		' layout has no data source, ReportData stays Nothing.
		ReportData = CType(DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)

		' The section names must match those in the layout. Note that the header is looked up as
		' "Group1" while its footer is "GroupFooter1".
		PageHeader = CType(Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
		GroupHeader1 = CType(Sections("Group1"), DataDynamics.ActiveReports.GroupHeader)
		' Assigning the WithEvents Detail field here is what attaches the Handles Detail.Format
		' method to this section.
		Detail = CType(Sections("Detail"), DataDynamics.ActiveReports.Detail)
		GroupFooter1 = CType(Sections("GroupFooter1"), DataDynamics.ActiveReports.GroupFooter)
		PageFooter = CType(Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)

		' The page header is expected to hold at least 14 controls in this exact order, at indexes
		' 0 to 13. If a control is inserted at index 3 in the designer, index 4 becomes a Label
		' and the TextBox cast throws InvalidCastException.
		labelJianChaDanWei_baojianMingCheng = CType(PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
		labelJianChaDanWei_shiduanMingCheng = CType(PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
		labelJianChaDanWei_cuowumingcheng = CType(PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
		labelJianChaYiYuanXingMing_Value = CType(PageHeader.Controls(3), DataDynamics.ActiveReports.Label)
		textJianChaYiYuanXingMing_Value = CType(PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
		labelDianTiZiYuanHao_Value = CType(PageHeader.Controls(5), DataDynamics.ActiveReports.Label)
		labelJianChaRiQi_Value = CType(PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
		labelJianChaShiCi_Value = CType(PageHeader.Controls(7), DataDynamics.ActiveReports.Label)
		labelXingBie_Value = CType(PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
		labelShouJinJianTime_Value = CType(PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
		textShouJinJianTime_Value = CType(PageHeader.Controls(10), DataDynamics.ActiveReports.TextBox)
		labelShouJinJianNeiRong_Value = CType(PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
		textShouJinJianNeiRong_Value = CType(PageHeader.Controls(12), DataDynamics.ActiveReports.TextBox)
		line1 = CType(PageHeader.Controls(13), DataDynamics.ActiveReports.Line)

		' Detail controls are bound at indexes 0 to 6. Any control past index 6 stays reachable
		' only through Detail.Controls.
		textJianChaShiDuan_jianchashijianduan = CType(Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
		textReXian1_jianchaxiangmudaima_Value = CType(Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
		TextBox1 = CType(Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
		textReXian1_yingxiangjianchanr_Value = CType(Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
		textReXian1_baocunshijiancd_Value = CType(Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
		textReXian1_yingxianghexirq_Value = CType(Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
		textReXian1_yingxianghexisj_Value = CType(Detail.Controls(6), DataDynamics.ActiveReports.TextBox)

		' Group footer indexes 0 to 6 mix TextBox, Line and Label types, so reordering them in the
		' layout breaks these casts.
		textReXian1_baocunshijianqd_Value = CType(GroupFooter1.Controls(0), DataDynamics.ActiveReports.TextBox)
		textReXian1_yingxianghexiwz_Value = CType(GroupFooter1.Controls(1), DataDynamics.ActiveReports.TextBox)
		line2 = CType(GroupFooter1.Controls(2), DataDynamics.ActiveReports.Line)
		labelZhuYiShiXiang_Caption = CType(GroupFooter1.Controls(3), DataDynamics.ActiveReports.Label)
		textReXian1_cunfangwenjianj_Value = CType(GroupFooter1.Controls(4), DataDynamics.ActiveReports.TextBox)
		textReXian1_Value = CType(GroupFooter1.Controls(5), DataDynamics.ActiveReports.TextBox)
		textJianChaDanWei_cuowumingcheng = CType(GroupFooter1.Controls(6), DataDynamics.ActiveReports.TextBox)

		' The page footer must hold at least five controls, with a Line at index 4.
		textJianChaShiPinView_jianchashoufashijian = CType(PageFooter.Controls(0), DataDynamics.ActiveReports.TextBox)
		labelZhanCaiBu_Caption = CType(PageFooter.Controls(1), DataDynamics.ActiveReports.Label)
		ReXian1_Caption = CType(PageFooter.Controls(2), DataDynamics.ActiveReports.Label)
		textJianChaShiPinView_jianchashoufariqi = CType(PageFooter.Controls(3), DataDynamics.ActiveReports.TextBox)
		line3 = CType(PageFooter.Controls(4), DataDynamics.ActiveReports.Line)

	End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
	End Sub

End Class

#End Region
