Partial Class Report1
    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim EmployeeID As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim Parameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim titleStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim captionStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim dataStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim pageInfoStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.employeeIDDataTextBox = New Telerik.Reporting.TextBox()
        Me.firstNameDataTextBox = New Telerik.Reporting.TextBox()
        Me.lastNameDataTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "My.MySettings.TelerikConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.Parameters.AddRange(New Telerik.Reporting.SqlDataSourceParameter() {New Telerik.Reporting.SqlDataSourceParameter("@EmployeeID", System.Data.DbType.Int32, "=Parameters.EmployeeID.Value")})
        Me.SqlDataSource1.SelectCommand = "uspGetEmployeeManagers"
        Me.SqlDataSource1.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.StoredProcedure
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.employeeIDDataTextBox, Me.firstNameDataTextBox, Me.lastNameDataTextBox})
        Me.detail.Name = "detail"
        '
        'employeeIDDataTextBox
        '
        Me.employeeIDDataTextBox.CanGrow = True
        Me.employeeIDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.employeeIDDataTextBox.Name = "employeeIDDataTextBox"
        Me.employeeIDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000003278255463R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.employeeIDDataTextBox.StyleName = "Data"
        Me.employeeIDDataTextBox.Value = "=Fields.EmployeeID"
        '
        'firstNameDataTextBox
        '
        Me.firstNameDataTextBox.CanGrow = True
        Me.firstNameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.1666667461395264R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.firstNameDataTextBox.Name = "firstNameDataTextBox"
        Me.firstNameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000003278255463R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.firstNameDataTextBox.StyleName = "Data"
        Me.firstNameDataTextBox.Value = "=Fields.FirstName"
        '
        'lastNameDataTextBox
        '
        Me.lastNameDataTextBox.CanGrow = True
        Me.lastNameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.3125R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.lastNameDataTextBox.Name = "lastNameDataTextBox"
        Me.lastNameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000003278255463R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.lastNameDataTextBox.StyleName = "Data"
        Me.lastNameDataTextBox.Value = "=Fields.LastName"
        '
        'Report1
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        EmployeeID.Name = "EmployeeID"
        EmployeeID.Type = Telerik.Reporting.ReportParameterType.[Integer]
        EmployeeID.Visible = True
        Parameter1.AllowNull = True
        Parameter1.Name = "Parameter1"
        Me.ReportParameters.Add(EmployeeID)
        Me.ReportParameters.Add(Parameter1)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        titleStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        titleStyle.Style.Color = System.Drawing.Color.Black
        titleStyle.Style.Font.Bold = True
        titleStyle.Style.Font.Italic = False
        titleStyle.Style.Font.Name = "Tahoma"
        titleStyle.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(20.0R, Telerik.Reporting.Drawing.UnitType.Point)
        titleStyle.Style.Font.Strikeout = False
        titleStyle.Style.Font.Underline = False
        captionStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        captionStyle.Style.Color = System.Drawing.Color.Black
        captionStyle.Style.Font.Name = "Tahoma"
        captionStyle.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(11.0R, Telerik.Reporting.Drawing.UnitType.Point)
        captionStyle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        dataStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        dataStyle.Style.Font.Name = "Tahoma"
        dataStyle.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(11.0R, Telerik.Reporting.Drawing.UnitType.Point)
        dataStyle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        pageInfoStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        pageInfoStyle.Style.Font.Name = "Tahoma"
        pageInfoStyle.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(11.0R, Telerik.Reporting.Drawing.UnitType.Point)
        pageInfoStyle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {titleStyle, captionStyle, dataStyle, pageInfoStyle})
        Me.Width = New Telerik.Reporting.Drawing.Unit(6.458333492279053R, Telerik.Reporting.Drawing.UnitType.Inch)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents employeeIDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents firstNameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lastNameDataTextBox As Telerik.Reporting.TextBox
End Class
