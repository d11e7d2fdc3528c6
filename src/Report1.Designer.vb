Partial Class Report1
    Inherits Telerik.Reporting.Report
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupNameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents departmentIDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents nameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupNameGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents groupNameGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents reportNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents departmentIDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource2 As Telerik.Reporting.ObjectDataSource
    Private Sub InitializeComponent()
        Dim TableGroup1 As New Telerik.Reporting.TableGroup
        Dim TableGroup2 As New Telerik.Reporting.TableGroup
        Dim TableGroup3 As New Telerik.Reporting.TableGroup
        Dim TableGroup4 As New Telerik.Reporting.TableGroup
        Dim TableGroup5 As New Telerik.Reporting.TableGroup
        Dim Group1 As New Telerik.Reporting.Group
        Dim Group2 As New Telerik.Reporting.Group
        Dim ReportParameter1 As New Telerik.Reporting.ReportParameter
        Dim StyleRule1 As New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule2 As New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule3 As New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule4 As New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule5 As New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule6 As New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule7 As New Telerik.Reporting.Drawing.StyleRule
        Dim DescendantSelector1 As New Telerik.Reporting.Drawing.DescendantSelector
        Dim StyleRule8 As New Telerik.Reporting.Drawing.StyleRule
        Dim DescendantSelector2 As New Telerik.Reporting.Drawing.DescendantSelector
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection
        Me.groupNameCaptionTextBox = New Telerik.Reporting.TextBox
        Me.departmentIDCaptionTextBox = New Telerik.Reporting.TextBox
        Me.nameCaptionTextBox = New Telerik.Reporting.TextBox
        Me.groupNameGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection
        Me.groupNameGroupFooterSection = New Telerik.Reporting.GroupFooterSection
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection
        Me.reportNameTextBox = New Telerik.Reporting.TextBox
        Me.pageFooter = New Telerik.Reporting.PageFooterSection
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection
        Me.titleTextBox = New Telerik.Reporting.TextBox
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection
        Me.detail = New Telerik.Reporting.DetailSection
        Me.departmentIDDataTextBox = New Telerik.Reporting.TextBox
        Me.nameDataTextBox = New Telerik.Reporting.TextBox
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
        Me.ObjectDataSource2 = New Telerik.Reporting.ObjectDataSource
        Me.Table1 = New Telerik.Reporting.Table
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.TextBox4 = New Telerik.Reporting.TextBox
        Me.TextBox5 = New Telerik.Reporting.TextBox
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.TextBox7 = New Telerik.Reporting.TextBox
        Me.TextBox8 = New Telerik.Reporting.TextBox
        Me.TextBox9 = New Telerik.Reporting.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.28125)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupNameCaptionTextBox, Me.departmentIDCaptionTextBox, Me.nameCaptionTextBox})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.28125)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'groupNameCaptionTextBox
        '
        Me.groupNameCaptionTextBox.CanGrow = True
        Me.groupNameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505), Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505))
        Me.groupNameCaptionTextBox.Name = "groupNameCaptionTextBox"
        Me.groupNameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.125), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.groupNameCaptionTextBox.StyleName = "Caption"
        Me.groupNameCaptionTextBox.Value = "Group Name"
        '
        'departmentIDCaptionTextBox
        '
        Me.departmentIDCaptionTextBox.CanGrow = True
        Me.departmentIDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.1666667461395264), Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505))
        Me.departmentIDCaptionTextBox.Name = "departmentIDCaptionTextBox"
        Me.departmentIDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.125), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.departmentIDCaptionTextBox.StyleName = "Caption"
        Me.departmentIDCaptionTextBox.Value = "Department ID"
        '
        'nameCaptionTextBox
        '
        Me.nameCaptionTextBox.CanGrow = True
        Me.nameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.3125), Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505))
        Me.nameCaptionTextBox.Name = "nameCaptionTextBox"
        Me.nameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.125), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.nameCaptionTextBox.StyleName = "Caption"
        Me.nameCaptionTextBox.Value = "Name"
        '
        'groupNameGroupHeaderSection
        '
        Me.groupNameGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.28125)
        Me.groupNameGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1})
        Me.groupNameGroupHeaderSection.Name = "groupNameGroupHeaderSection"
        '
        'groupNameGroupFooterSection
        '
        Me.groupNameGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.28125)
        Me.groupNameGroupFooterSection.Name = "groupNameGroupFooterSection"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505), Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.125), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.TextBox1.StyleName = "Data"
        Me.TextBox1.Value = "= Fields.GroupName"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.28125)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.reportNameTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'reportNameTextBox
        '
        Me.reportNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505), Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505))
        Me.reportNameTextBox.Name = "reportNameTextBox"
        Me.reportNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(6.416666507720947), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.reportNameTextBox.StyleName = "PageInfo"
        Me.reportNameTextBox.Value = "Report1"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Inch(0.28125)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.currentTimeTextBox, Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505), Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.1979167461395264), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.2395832538604736), Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.1979167461395264), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(2.3187108039855957)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.Table1})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.0R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(6.458333492279053), Telerik.Reporting.Drawing.Unit.Inch(0.787401556968689))
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "Report1"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Inch(0.28125)
        Me.reportFooter.Name = "reportFooter"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.33753934502601624)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.departmentIDDataTextBox, Me.nameDataTextBox})
        Me.detail.Name = "detail"
        '
        'departmentIDDataTextBox
        '
        Me.departmentIDDataTextBox.CanGrow = True
        Me.departmentIDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.1666667461395264), Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505))
        Me.departmentIDDataTextBox.Name = "departmentIDDataTextBox"
        Me.departmentIDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.125), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.departmentIDDataTextBox.StyleName = "Data"
        Me.departmentIDDataTextBox.Value = "= Fields.DepartmentID"
        '
        'nameDataTextBox
        '
        Me.nameDataTextBox.CanGrow = True
        Me.nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.3125), Telerik.Reporting.Drawing.Unit.Inch(0.02083333395421505))
        Me.nameDataTextBox.Name = "nameDataTextBox"
        Me.nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.125), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.nameDataTextBox.StyleName = "Data"
        Me.nameDataTextBox.Value = "= Fields.Name"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataMember = "GetData"
        Me.ObjectDataSource1.DataSource = GetType(DSsource.DataSet1TableAdapters.DepartmentTableAdapter)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ObjectDataSource2
        '
        Me.ObjectDataSource2.DataMember = "GetDataByID"
        Me.ObjectDataSource2.DataSource = GetType(DSsource.DataSet1TableAdapters.DepartmentTableAdapter)
        Me.ObjectDataSource2.Name = "ObjectDataSource2"
        Me.ObjectDataSource2.Parameters.AddRange(New Telerik.Reporting.ObjectDataSourceParameter() {New Telerik.Reporting.ObjectDataSourceParameter("SQLIDparam", GetType(Short), "= Parameters.SQLIDparam.Value")})
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox9)
        TableGroup1.Name = "groupName"
        TableGroup1.ReportItem = Me.TextBox2
        TableGroup2.Name = "name"
        TableGroup2.ReportItem = Me.TextBox3
        TableGroup3.Name = "modifiedDate"
        TableGroup3.ReportItem = Me.TextBox4
        TableGroup4.Name = "departmentID"
        TableGroup4.ReportItem = Me.TextBox5
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.DataSource = Me.ObjectDataSource2
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.4000000059604645), Telerik.Reporting.Drawing.Unit.Inch(1.0187500715255737))
        Me.Table1.Name = "Table1"
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup5.Name = "detail"
        Me.Table1.RowGroups.Add(TableGroup5)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.200000047683716), Telerik.Reporting.Drawing.Unit.Inch(0.4000000059604645))
        Me.Table1.StyleName = "Normal.TableNormal"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.TextBox2.StyleName = "Normal.TableHeader"
        Me.TextBox2.Value = "Group Name"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.TextBox3.StyleName = "Normal.TableHeader"
        Me.TextBox3.Value = "Name"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.TextBox4.StyleName = "Normal.TableHeader"
        Me.TextBox4.Value = "Modified Date"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.TextBox5.StyleName = "Normal.TableHeader"
        Me.TextBox5.Value = "Department ID"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.TextBox6.StyleName = "Normal.TableBody"
        Me.TextBox6.Value = "= Fields.GroupName"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.TextBox7.StyleName = "Normal.TableBody"
        Me.TextBox7.Value = "= Fields.Name"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.TextBox8.StyleName = "Normal.TableBody"
        Me.TextBox8.Value = "= Fields.ModifiedDate"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929), Telerik.Reporting.Drawing.Unit.Inch(0.20000000298023224))
        Me.TextBox9.StyleName = "Normal.TableBody"
        Me.TextBox9.Value = "= Fields.DepartmentID"
        '
        'Report1
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.GroupFooter = Me.groupNameGroupFooterSection
        Group2.GroupHeader = Me.groupNameGroupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.GroupName"))
        Group2.Name = "groupNameGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.groupNameGroupHeaderSection, Me.groupNameGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report1"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        ReportParameter1.Name = "SQLIDparam"
        ReportParameter1.Text = "SQLIDparam"
        ReportParameter1.Type = Telerik.Reporting.ReportParameterType.[Integer]
        ReportParameter1.Value = "=7"
        ReportParameter1.Visible = True
        Me.ReportParameters.Add(ReportParameter1)
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule2.Style.Color = System.Drawing.Color.Black
        StyleRule2.Style.Font.Bold = True
        StyleRule2.Style.Font.Italic = False
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule2.Style.Font.Strikeout = False
        StyleRule2.Style.Font.Underline = False
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule3.Style.Color = System.Drawing.Color.Black
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule5.Style.Font.Name = "Tahoma"
        StyleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule6.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.Table), "Normal.TableNormal")})
        StyleRule6.Style.BorderColor.Default = System.Drawing.Color.Black
        StyleRule6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        StyleRule6.Style.Color = System.Drawing.Color.Black
        StyleRule6.Style.Font.Name = "Tahoma"
        StyleRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        DescendantSelector1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.Table)), New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.ReportItem), "Normal.TableBody")})
        StyleRule7.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {DescendantSelector1})
        StyleRule7.Style.BorderColor.Default = System.Drawing.Color.Black
        StyleRule7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        StyleRule7.Style.Font.Name = "Tahoma"
        StyleRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        DescendantSelector2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.Table)), New Telerik.Reporting.Drawing.StyleSelector(GetType(Telerik.Reporting.ReportItem), "Normal.TableHeader")})
        StyleRule8.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {DescendantSelector2})
        StyleRule8.Style.BorderColor.Default = System.Drawing.Color.Black
        StyleRule8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        StyleRule8.Style.Font.Name = "Tahoma"
        StyleRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4, StyleRule5, StyleRule6, StyleRule7, StyleRule8})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(6.458333492279053)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
