Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Toc

Public Class ActiveReport1 : Inherits ActiveReport

    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

	#Region "State Management"
		#Region "Fields"
                Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
                Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
                Private WithEvents GroupHeader2 As DataDynamics.ActiveReports.GroupHeader = Nothing
                Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader = Nothing
                Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
                Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter = Nothing
                Private WithEvents GroupFooter2 As DataDynamics.ActiveReports.GroupFooter = Nothing
                Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
                Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
        Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
		#End Region
		#Region "Control"
                        Private Label As DataDynamics.ActiveReports.Label = Nothing
                        Private Section As DataDynamics.ActiveReports.TextBox = Nothing
                        Private Label3 As DataDynamics.ActiveReports.Label = Nothing
                        Private Label4 As DataDynamics.ActiveReports.Label = Nothing
                        Private Label5 As DataDynamics.ActiveReports.Label = Nothing
                        Private Label6 As DataDynamics.ActiveReports.Label = Nothing
                        Private Label7 As DataDynamics.ActiveReports.Label = Nothing
                        Private Line1 As DataDynamics.ActiveReports.Line = Nothing
                        Private Label1 As DataDynamics.ActiveReports.Label = Nothing
                        Private Label2 As DataDynamics.ActiveReports.Label = Nothing
                        Private txtPageNumber As DataDynamics.ActiveReports.TextBox = Nothing
                        Private TextBox As DataDynamics.ActiveReports.TextBox = Nothing
		#End Region
	#End Region

    Public Sub InitializeReport()
        Me.LoadLayout(Me.GetType, "DorlaRen.ActiveReport1.rpx")
        ds = Me.DataSource
                Me.ReportHeader = CType(Me.Sections("ReportHeader"), DataDynamics.ActiveReports.ReportHeader)
                Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
                Me.GroupHeader2 = CType(Me.Sections("GroupHeader2"), DataDynamics.ActiveReports.GroupHeader)
                Me.GroupHeader1 = CType(Me.Sections("GroupHeader1"), DataDynamics.ActiveReports.GroupHeader)
                Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
                Me.GroupFooter1 = CType(Me.Sections("GroupFooter1"), DataDynamics.ActiveReports.GroupFooter)
                Me.GroupFooter2 = CType(Me.Sections("GroupFooter2"), DataDynamics.ActiveReports.GroupFooter)
                Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
                Me.ReportFooter = CType(Me.Sections("ReportFooter"), DataDynamics.ActiveReports.ReportFooter)
                Me.Label = CType(Me.ReportHeader.Controls(0), DataDynamics.ActiveReports.Label)
                Me.Section = CType(Me.GroupHeader2.Controls(0), DataDynamics.ActiveReports.TextBox)
                Me.Label3 = CType(Me.GroupHeader1.Controls(0), DataDynamics.ActiveReports.Label)
                Me.Label4 = CType(Me.GroupHeader1.Controls(1), DataDynamics.ActiveReports.Label)
                Me.Label5 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.Label)
                Me.Label6 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.Label)
                Me.Label7 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.Label)
                Me.Line1 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.Line)
                Me.Label1 = CType(Me.PageFooter.Controls(0), DataDynamics.ActiveReports.Label)
                Me.Label2 = CType(Me.PageFooter.Controls(1), DataDynamics.ActiveReports.Label)
                Me.txtPageNumber = CType(Me.PageFooter.Controls(2), DataDynamics.ActiveReports.TextBox)
                Me.TextBox = CType(Me.PageFooter.Controls(3), DataDynamics.ActiveReports.TextBox)

    End Sub

End Class
