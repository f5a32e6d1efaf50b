Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Built entirely in InitializeComponent. Rows come from logTableAdapter.GetDataByD, fed by the
''' FOM, TOM and PID parameters, which default to now, now and 0.
''' </summary>
Public Class PasientRapport
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' InitializeComponent must run here, or the report has no layout, parameters or data source.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

	''' <summary>
	''' Required method for telerik Reporting designer support -
	''' do not change using code editor.
	''' </summary>
	Private Sub InitializeComponent()
		Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
		Dim ReportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
		Dim ReportParameter3 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
		Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Me.TextBox5 = New Telerik.Reporting.TextBox()
		Me.TextBox6 = New Telerik.Reporting.TextBox()
		Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
		Me.reportNameTextBox = New Telerik.Reporting.TextBox()
		Me.pageFooter = New Telerik.Reporting.PageFooterSection()
		Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
		Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
		Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
		Me.titleTextBox = New Telerik.Reporting.TextBox()
		Me.TextBox1 = New Telerik.Reporting.TextBox()
		Me.TextBox2 = New Telerik.Reporting.TextBox()
		Me.TextBox3 = New Telerik.Reporting.TextBox()
		Me.TextBox4 = New Telerik.Reporting.TextBox()
		Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
		Me.detail = New Telerik.Reporting.DetailSection()
		Me.aDataTextBox = New Telerik.Reporting.TextBox()
		Me.bDataTextBox = New Telerik.Reporting.TextBox()
		Me.cDataTextBox = New Telerik.Reporting.TextBox()
		Me.labelsGroup = New Telerik.Reporting.Group()
		Me.labelsGroupFooter = New Telerik.Reporting.GroupFooterSection()
		Me.labelsGroupHeader = New Telerik.Reporting.GroupHeaderSection()
		Me.aCaptionTextBox = New Telerik.Reporting.TextBox()
		Me.bCaptionTextBox = New Telerik.Reporting.TextBox()
		Me.cCaptionTextBox = New Telerik.Reporting.TextBox()
		Me.ObjectDataSource2 = New Telerik.Reporting.ObjectDataSource()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'TextBox5
		'
		Me.TextBox5.CanGrow = True
		Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.8002004623413086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5345828533172607R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.847083330154419R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.46541690826416016R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox5.StyleName = "Data"
		Me.TextBox5.Value = "= Parameters.PID.Value"
		'
		'TextBox6
		'
		Me.TextBox6.CanGrow = True
		Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5873994827270508R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.7470834255218506R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.46541690826416016R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox6.StyleName = "Data"
		Me.TextBox6.Value = "Pasient nummer:"
		'
		'pageHeader
		'
		Me.pageHeader.Height = New Telerik.Reporting.Drawing.Unit(0.7143749594688416R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.reportNameTextBox})
		Me.pageHeader.Name = "pageHeader"
		'
		'reportNameTextBox
		'
		Me.reportNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.reportNameTextBox.Name = "reportNameTextBox"
		Me.reportNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.708333015441895R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.reportNameTextBox.StyleName = "PageInfo"
		Me.reportNameTextBox.Value = "Rapport for pasient hendelser"
		'
		'pageFooter
		'
		Me.pageFooter.Height = New Telerik.Reporting.Drawing.Unit(0.7143749594688416R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.currentTimeTextBox, Me.pageInfoTextBox})
		Me.pageFooter.Name = "pageFooter"
		'
		'currentTimeTextBox
		'
		Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.currentTimeTextBox.Name = "currentTimeTextBox"
		Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.8277082443237305R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.currentTimeTextBox.StyleName = "PageInfo"
		Me.currentTimeTextBox.Value = "=NOW()"
		'
		'pageInfoTextBox
		'
		Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.933541774749756R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.pageInfoTextBox.Name = "pageInfoTextBox"
		Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.8277082443237305R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.pageInfoTextBox.StyleName = "PageInfo"
		Me.pageInfoTextBox.Value = "=PageNumber"
		'
		'reportHeader
		'
		Me.reportHeader.Height = New Telerik.Reporting.Drawing.Unit(2.0529167652130127R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6})
		Me.reportHeader.Name = "reportHeader"
		'
		'titleTextBox
		'
		Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.titleTextBox.Name = "titleTextBox"
		Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.814167022705078R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.titleTextBox.StyleName = "Title"
		Me.titleTextBox.Value = "Pasient hendelser"
		'
		'TextBox1
		'
		Me.TextBox1.Format = "{0:d}"
		Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.800000190734863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3550017476081848R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7206249237060547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4204155206680298R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox1.StyleName = "PageInfo"
		Me.TextBox1.Value = "= Parameters.FOM.Value"
		'
		'TextBox2
		'
		Me.TextBox2.Format = "{0:d}"
		Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.800000190734863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7756171822547913R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7206249237060547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4204155206680298R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox2.StyleName = "PageInfo"
		Me.TextBox2.Value = "= Parameters.TOM.Value"
		'
		'TextBox3
		'
		Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.09999942779541R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3550017476081848R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4999990463256836R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.42041561007499695R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox3.Style.Color = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
		Me.TextBox3.Style.Font.Name = "Verdana"
		Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
		Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox3.Value = "Fra og med"
		'
		'TextBox4
		'
		Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.100000381469727R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7756171822547913R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4999990463256836R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.42041561007499695R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.TextBox4.Style.Color = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
		Me.TextBox4.Style.Font.Name = "Verdana"
		Me.TextBox4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
		Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox4.Value = "Til og med"
		'
		'reportFooter
		'
		Me.reportFooter.Height = New Telerik.Reporting.Drawing.Unit(0.7143749594688416R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.reportFooter.Name = "reportFooter"
		'
		'detail
		'
		Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.5183335542678833R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.aDataTextBox, Me.bDataTextBox, Me.cDataTextBox})
		Me.detail.Name = "detail"
		'
		'aDataTextBox
		'
		Me.aDataTextBox.CanGrow = True
		Me.aDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.aDataTextBox.Name = "aDataTextBox"
		Me.aDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.847083330154419R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.46541690826416016R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.aDataTextBox.StyleName = "Data"
		Me.aDataTextBox.Value = "=Fields.A"
		'
		'bDataTextBox
		'
		Me.bDataTextBox.CanGrow = True
		Me.bDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.861249923706055R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.bDataTextBox.Name = "bDataTextBox"
		Me.bDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.899599075317383R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.46541690826416016R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.bDataTextBox.StyleName = "Data"
		Me.bDataTextBox.Value = "= LogReports.My.MyLogDescription.ReturnLogDescription(Fields.B)"
		'
		'cDataTextBox
		'
		Me.cDataTextBox.CanGrow = True
		Me.cDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.900200366973877R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.052816543728113174R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.cDataTextBox.Name = "cDataTextBox"
		Me.cDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.961250901222229R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.46541690826416016R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.cDataTextBox.StyleName = "Data"
		Me.cDataTextBox.Value = "=Fields.C"
		'
		'labelsGroup
		'
		Me.labelsGroup.GroupFooter = Me.labelsGroupFooter
		Me.labelsGroup.GroupHeader = Me.labelsGroupHeader
		Me.labelsGroup.Name = "labelsGroup"
		'
		'labelsGroupFooter
		'
		Me.labelsGroupFooter.Height = New Telerik.Reporting.Drawing.Unit(0.7143749594688416R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.labelsGroupFooter.Name = "labelsGroupFooter"
		Me.labelsGroupFooter.Style.Visible = False
		'
		'labelsGroupHeader
		'
		Me.labelsGroupHeader.Height = New Telerik.Reporting.Drawing.Unit(0.6327084302902222R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.labelsGroupHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.aCaptionTextBox, Me.bCaptionTextBox, Me.cCaptionTextBox})
		Me.labelsGroupHeader.Name = "labelsGroupHeader"
		Me.labelsGroupHeader.PrintOnEveryPage = True
		'
		'aCaptionTextBox
		'
		Me.aCaptionTextBox.CanGrow = True
		Me.aCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.aCaptionTextBox.Name = "aCaptionTextBox"
		Me.aCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.847083330154419R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.aCaptionTextBox.StyleName = "Caption"
		Me.aCaptionTextBox.Value = "Tidpunkt"
		'
		'bCaptionTextBox
		'
		Me.bCaptionTextBox.CanGrow = True
		Me.bCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.861250877380371R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.bCaptionTextBox.Name = "bCaptionTextBox"
		Me.bCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.899599075317383R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.bCaptionTextBox.StyleName = "Caption"
		Me.bCaptionTextBox.Value = "Aktivitet"
		'
		'cCaptionTextBox
		'
		Me.cCaptionTextBox.CanGrow = True
		Me.cCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.9000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.cCaptionTextBox.Name = "cCaptionTextBox"
		Me.cCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.961250901222229R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
		Me.cCaptionTextBox.StyleName = "Caption"
		Me.cCaptionTextBox.Value = "Bruker id"
		'
		'ObjectDataSource2
		'
		Me.ObjectDataSource2.DataMember = "GetDataByD"
		Me.ObjectDataSource2.DataSource = GetType(LogData.LogDataSetTableAdapters.logTableAdapter)
		Me.ObjectDataSource2.Name = "ObjectDataSource2"
		Me.ObjectDataSource2.Parameters.AddRange(New Telerik.Reporting.ObjectDataSourceParameter() {New Telerik.Reporting.ObjectDataSourceParameter("FOM", GetType(System.Nullable(Of Date)), "=Parameters.FOM.Value"), New Telerik.Reporting.ObjectDataSourceParameter("TOM", GetType(System.Nullable(Of Date)), "=Parameters.TOM.Value"), New Telerik.Reporting.ObjectDataSourceParameter("PID", GetType(Integer), "=Parameters.PID.Value")})
		'
		'PasientRapport
		'
		Me.DataSource = Me.ObjectDataSource2
		Me.Filters.AddRange(New Telerik.Reporting.Data.Filter() {New Telerik.Reporting.Data.Filter("Fields.B", Telerik.Reporting.Data.FilterOperator.GreaterOrEqual, "1"), New Telerik.Reporting.Data.Filter("Fields.B", Telerik.Reporting.Data.FilterOperator.LessOrEqual, "3")})
		Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.labelsGroup})
		Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeader, Me.labelsGroupFooter, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
		Me.PageSettings.Landscape = False
		Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(2.5399999618530273R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(2.5399999618530273R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(2.5399999618530273R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(2.5399999618530273R, Telerik.Reporting.Drawing.UnitType.Cm)
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		ReportParameter1.Name = "FOM"
		ReportParameter1.Type = Telerik.Reporting.ReportParameterType.DateTime
		ReportParameter1.Value = "= Now()"
		ReportParameter2.Name = "TOM"
		ReportParameter2.Type = Telerik.Reporting.ReportParameterType.DateTime
		ReportParameter2.Value = "= Now()"
		ReportParameter3.Name = "PID"
		ReportParameter3.Type = Telerik.Reporting.ReportParameterType.[Integer]
		ReportParameter3.Value = "0"
		Me.ReportParameters.Add(ReportParameter1)
		Me.ReportParameters.Add(ReportParameter2)
		Me.ReportParameters.Add(ReportParameter3)
		Me.Style.BackgroundColor = System.Drawing.Color.White
		StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
		StyleRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(209, Byte), Integer))
		StyleRule1.Style.Color = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
		StyleRule1.Style.Font.Name = "Verdana"
		StyleRule1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(18.0R, Telerik.Reporting.Drawing.UnitType.Point)
		StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
		StyleRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
		StyleRule2.Style.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(209, Byte), Integer))
		StyleRule2.Style.Font.Name = "Verdana"
		StyleRule2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
		StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
		StyleRule3.Style.Font.Name = "Verdana"
		StyleRule3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
		StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
		StyleRule4.Style.Color = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
		StyleRule4.Style.Font.Name = "Verdana"
		StyleRule4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
		StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
		Me.Width = New Telerik.Reporting.Drawing.Unit(15.814167022705078R, Telerik.Reporting.Drawing.UnitType.Cm)
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	''' <summary>
	''' Its parameter names FOM, TOM and PID must match the GetDataByD arguments.
	''' </summary>
	Friend WithEvents ObjectDataSource2 As Telerik.Reporting.ObjectDataSource
	Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
	Friend WithEvents reportNameTextBox As Telerik.Reporting.TextBox
	''' <summary>
	''' Printed on every page: the render time from NOW() at left and the page number right-aligned.
	''' </summary>
	Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
	Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
	Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
	Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
	Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
	Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
	''' <summary>
	''' One row per record that passes the report filters, which keep only rows whose B is from 1
	''' through 3 inclusive.
	''' </summary>
	Friend WithEvents detail As Telerik.Reporting.DetailSection
	Friend WithEvents aDataTextBox As Telerik.Reporting.TextBox
	''' <summary>
	''' B is not printed raw; it is passed through MyLogDescription.ReturnLogDescription for
	''' display.
	''' </summary>
	Friend WithEvents bDataTextBox As Telerik.Reporting.TextBox
	''' <summary>
	''' Sits at 3.9 cm, between the A and B columns, so the printed column order is A, C, B.
	''' </summary>
	Friend WithEvents cDataTextBox As Telerik.Reporting.TextBox
	''' <summary>
	''' The short-date format shows only the date of FOM, though its default from Now() also carries
	''' a time.
	''' </summary>
	Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
	''' <summary>
	''' Styled inline to look like the PageInfo rule: gray 7 pt Verdana.
	''' </summary>
	Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
	''' <summary>
	''' No grouping is set, so its header repeats the column captions on every page.
	''' </summary>
	Friend WithEvents labelsGroup As Telerik.Reporting.Group
	''' <summary>
	''' Hidden, so the group adds only its header.
	''' </summary>
	Friend WithEvents labelsGroupFooter As Telerik.Reporting.GroupFooterSection
	Friend WithEvents labelsGroupHeader As Telerik.Reporting.GroupHeaderSection
	''' <summary>
	''' Each caption shares its x position and width with the matching data box, so move both
	''' together.
	''' </summary>
	Friend WithEvents aCaptionTextBox As Telerik.Reporting.TextBox
	Friend WithEvents bCaptionTextBox As Telerik.Reporting.TextBox
	Friend WithEvents cCaptionTextBox As Telerik.Reporting.TextBox
End Class
