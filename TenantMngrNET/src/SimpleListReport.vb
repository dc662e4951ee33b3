' Loads a different report layout and binds three of its sections, plus their controls, to typed
' fields. The constructor clears the fields and then calls InitializeLayout. InitializeLayout
' loads the layout, takes its data source as an XML source, finds the page header, detail and page
' footer sections by name, and casts controls from the header and detail sections by position. No
' page footer controls are bound.
#Region " Active Report File "

''' <summary>
''' Inherits LoadLayout, Sections and DataSource from ActiveReport. This layout has no group
''' sections.
''' </summary>
Public NotInheritable Class SimpleListReport
	Inherits DataDynamics.ActiveReports.ActiveReport

#Region " Report Fields "

	''' <summary>
	''' Declared WithEvents so that the Handles PageHeader.Format method is attached once
	''' InitializeLayout assigns this field.
	''' </summary>
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
	Private WithEvents Detail As DataDynamics.ActiveReports.Detail
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

	''' <summary>
	''' Once InitializeLayout has run, this refers to the same object as the report's DataSource. It
	''' stays Nothing if the layout defines no data source.
	''' </summary>
	Public ReportData As DataDynamics.ActiveReports.DataSources.XMLDataSource

	Private labelBaoJianDanWei_baojianMingCheng As DataDynamics.ActiveReports.Label
	Private labelBaoJianDanWei_shiduanMingCheng As DataDynamics.ActiveReports.Label
	Private labelBaoJianDanWei_cuowumingcheng As DataDynamics.ActiveReports.Label
	Private textBaoJianDanWei_cuowumingcheng As DataDynamics.ActiveReports.TextBox
	Private labelJianChaYiYuanXingMing_Value As DataDynamics.ActiveReports.Label
	Private textJianChaYiYuanXingMing_Value As DataDynamics.ActiveReports.TextBox
	Private labelDianTiZiYuanHao_Value As DataDynamics.ActiveReports.Label
	Private textDianTiZiYuanHao_Value As DataDynamics.ActiveReports.TextBox
	Private labelJianChaRiQi_Value As DataDynamics.ActiveReports.Label
	Private labelJianChaShiCi_Value As DataDynamics.ActiveReports.Label
	Private labelXingBie_Value As DataDynamics.ActiveReports.Label
	Private labelNianLing_Value As DataDynamics.ActiveReports.Label
	Private line1 As DataDynamics.ActiveReports.Line
	Private JianChaShiDuan_shiduan_mingcheng As DataDynamics.ActiveReports.Label
	Private textJianChaShiDuan_shiduan_mingcheng As DataDynamics.ActiveReports.TextBox
	Private labelShouJinJianTime_Value As DataDynamics.ActiveReports.Label
	Private textShouJinJianTime_Value As DataDynamics.ActiveReports.TextBox
	Private labelShouJinJianNeiRong_Value As DataDynamics.ActiveReports.Label
	Private textShouJinJianNeiRong_Value As DataDynamics.ActiveReports.TextBox
	Private textTuiYaDuration_Value As DataDynamics.ActiveReports.TextBox
	Private textTuiYaVS_Value As DataDynamics.ActiveReports.TextBox
	Private textTuiYaVE_Value As DataDynamics.ActiveReports.TextBox
	Private textTuiYaDS_Value As DataDynamics.ActiveReports.TextBox
	Private textTuiYaDE_Value As DataDynamics.ActiveReports.TextBox
	Private textTuiYaLS_Value As DataDynamics.ActiveReports.TextBox

#End Region

	''' <summary>
	''' Every field is Nothing until InitializeLayout completes. A failed load or cast propagates as
	''' an exception out of New.
	''' </summary>
	Public Sub New()
		PageHeader = Nothing
		Detail = Nothing
		PageFooter = Nothing

		ReportData = Nothing
		labelBaoJianDanWei_baojianMingCheng = Nothing
		labelBaoJianDanWei_shiduanMingCheng = Nothing
		labelBaoJianDanWei_cuowumingcheng = Nothing
		textBaoJianDanWei_cuowumingcheng = Nothing
		labelJianChaYiYuanXingMing_Value = Nothing
		textJianChaYiYuanXingMing_Value = Nothing
		labelDianTiZiYuanHao_Value = Nothing
		textDianTiZiYuanHao_Value = Nothing
		labelJianChaRiQi_Value = Nothing
		labelJianChaShiCi_Value = Nothing
		labelXingBie_Value = Nothing
		labelNianLing_Value = Nothing
		line1 = Nothing
		JianChaShiDuan_shiduan_mingcheng = Nothing
		textJianChaShiDuan_shiduan_mingcheng = Nothing
		labelShouJinJianTime_Value = Nothing
		textShouJinJianTime_Value = Nothing
		labelShouJinJianNeiRong_Value = Nothing
		textShouJinJianNeiRong_Value = Nothing
		textTuiYaDuration_Value = Nothing
		textTuiYaVS_Value = Nothing
		textTuiYaVE_Value = Nothing
		textTuiYaDS_Value = Nothing
		textTuiYaDE_Value = Nothing
		textTuiYaLS_Value = Nothing

		' This must run after the Nothing assignments, otherwise they would clear the bindings it
		' makes.
		InitializeLayout()
	End Sub

	''' <summary>
	''' This method is public, and calling it again reloads the layout and rebinds every field to
	''' the new controls.
	''' </summary>
	Public Sub InitializeLayout()
		' The resource name must match exactly. The type argument tells LoadLayout where to look
		' for it.
		LoadLayout(Me.GetType(), "WorkTools.Report.VideoRecord.rpx")

		' CType throws InvalidCastException if the data source is not XML-based. A missing source
		' leaves ReportData as Nothing.
		ReportData = CType(DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)

		' Only these three section names are looked up, and each one must exist in the layout for
		' its Controls lookups below to work.
		PageHeader = CType(Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
		Detail = CType(Sections("Detail"), DataDynamics.ActiveReports.Detail)
		PageFooter = CType(Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)

		' The page header must hold at least 19 controls, at indexes 0 to 18, in this exact
		' Label/TextBox/Line order. Moving one control in the designer shifts every later index
		' and makes a cast throw.
		labelBaoJianDanWei_baojianMingCheng = CType(PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
		labelBaoJianDanWei_shiduanMingCheng = CType(PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
		labelBaoJianDanWei_cuowumingcheng = CType(PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
		textBaoJianDanWei_cuowumingcheng = CType(PageHeader.Controls(3), DataDynamics.ActiveReports.TextBox)
		labelJianChaYiYuanXingMing_Value = CType(PageHeader.Controls(4), DataDynamics.ActiveReports.Label)
		textJianChaYiYuanXingMing_Value = CType(PageHeader.Controls(5), DataDynamics.ActiveReports.TextBox)
		labelDianTiZiYuanHao_Value = CType(PageHeader.Controls(6), DataDynamics.ActiveReports.Label)
		textDianTiZiYuanHao_Value = CType(PageHeader.Controls(7), DataDynamics.ActiveReports.TextBox)
		labelJianChaRiQi_Value = CType(PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
		labelJianChaShiCi_Value = CType(PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
		labelXingBie_Value = CType(PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
		labelNianLing_Value = CType(PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
		line1 = CType(PageHeader.Controls(12), DataDynamics.ActiveReports.Line)
		JianChaShiDuan_shiduan_mingcheng = CType(PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
		textJianChaShiDuan_shiduan_mingcheng = CType(PageHeader.Controls(14), DataDynamics.ActiveReports.TextBox)
		labelShouJinJianTime_Value = CType(PageHeader.Controls(15), DataDynamics.ActiveReports.Label)
		textShouJinJianTime_Value = CType(PageHeader.Controls(16), DataDynamics.ActiveReports.TextBox)
		labelShouJinJianNeiRong_Value = CType(PageHeader.Controls(17), DataDynamics.ActiveReports.Label)
		textShouJinJianNeiRong_Value = CType(PageHeader.Controls(18), DataDynamics.ActiveReports.TextBox)

		' Detail controls are bound at indexes 0 to 5, and every one must be a TextBox.
		textTuiYaDuration_Value = CType(Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
		textTuiYaVS_Value = CType(Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
		textTuiYaVE_Value = CType(Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
		textTuiYaDS_Value = CType(Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
		textTuiYaDE_Value = CType(Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
		textTuiYaLS_Value = CType(Detail.Controls(5), DataDynamics.ActiveReports.TextBox)

	End Sub

	Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
	End Sub

End Class

#End Region
