''' <summary>
''' Creates the database fennoren_test from the shipped schema and Bills.sql, and an application
''' host on the web root www/, as the example hosts the bill print.
''' </summary>
Public Class BillDatabase
    Public ReadOnly Host As Example.BillHost

    Public Sub New()
        Dim Base As String = AppDomain.CurrentDomain.BaseDirectory
        Run("postgres", "DROP DATABASE IF EXISTS fennoren_test", "CREATE DATABASE fennoren_test")
        Run("fennoren_test", IO.File.ReadAllText(IO.Path.Combine(Base, "Fennoren.sql")), IO.File.ReadAllText(IO.Path.Combine(Base, "Bills.sql")))
        Host = CType(System.Web.Hosting.ApplicationHost.CreateApplicationHost(GetType(Example.BillHost), "/", IO.Path.GetDirectoryName(Base.TrimEnd("/"c))), Example.BillHost)
    End Sub

    Private Shared Sub Run(ByVal Database As String, ByVal ParamArray Statements() As String)
        Using Con As New Npgsql.NpgsqlConnection("Host=127.0.0.1;Username=fennoren;Password=fennoren;Database=" & Database)
            Con.Open()
            For Each Statement As String In Statements
                Using Cmd As New Npgsql.NpgsqlCommand(Statement, Con)
                    Cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub
End Class

Public Class BillPrintTests
    Implements IClassFixture(Of BillDatabase)

    Private ReadOnly Host As Example.BillHost

    Public Sub New(ByVal Database As BillDatabase)
        Host = Database.Host
    End Sub

    Private Function PrintLines(ByVal StoreCode As Integer, ByVal BillDate As Date, ByVal Series As String, ByVal Number As Integer, Optional ByVal Type As String = "Bill") As String()
        Return Example.Program.Describe(Host.CreatePrint(StoreCode, BillDate, Series, Number, Type)).Split({vbCrLf, vbLf}, StringSplitOptions.None)
    End Function

    <Fact>
    Public Sub CreatePrintFillsTheReportFromTheBillAndTheStore()
        Dim Lines() As String = PrintLines(1, #12/1/2026#, "A", 1)
        For Each Expected As String In {
            "lblSetup: Test Pharma", "Message 1", "Message 2", "Message 3", "VELBEZALogo: /shopaid/logo/TestPharma/quavivo.jpg",
            "cellStoreAddress: 1 First Street, Block C, Nashik - 422001.", "cellPhone: 900", "cellTIN: 27STORE1",
            "lblType: BILL", "cellBillNum: A1", "cellDate: 01/12/2026 - 09:05", "cellPOS: Maharashtra & 27",
            "cellPatientName: Ravi & Sons , GSTIN : 27RAVI", "cellPatientAddress: Lane 4, Nashik - 422002",
            "cellDoctorName: Dr. Mehta", "lblItems: 2", "lblTax: 3.00", "lblTotal: 60.00", "lblDiscount: 2.50",
            "cellTaxBreakUp: Break Up:CGST:1.50,SGST:1.50",
            "lblGreetings: {\rtf1 Greetings}", "lblTerms: {\rtf1 Shared terms}",
            "Item: 1 | Syrup <kids> | 3004 | S1 | 3 | 01/27 | 40.00", "Item: 2 | Balm | 3003 | B2 | 1 |  | 17.50"}
            Assert.Contains(Expected, Lines)
        Next
        Assert.Equal(2, Lines.Count(Function(Line) Line.StartsWith("Item: ")))
    End Sub

    <Fact>
    Public Sub AnyTypeButExactlyBillPrintsAsBillCopy()
        Assert.Contains("lblType: BILL COPY", PrintLines(1, #12/1/2026#, "A", 1, "bill"))
    End Sub

    <Theory>
    <InlineData(1, "Break Up:CGST:9.00,SGST:9.00,CESS:0.50")>
    <InlineData(2, "Break Up:IGST:18.00")>
    <InlineData(4, "Break Up:IGST:18.00,CESS:2.00")>
    <InlineData(3, "Break Up:CGST:9.00,UTGST:9.00,CESS:1.00")>
    Public Sub TheTaxBreakUpFollowsTheTaxTypeAndShowsCessAboveZero(ByVal Number As Integer, ByVal Expected As String)
        Assert.Contains("cellTaxBreakUp: " & Expected, PrintLines(1, #12/1/2026#, "T", Number))
    End Sub

    <Fact>
    Public Sub AStoreOwnTermsFileWinsAndAnEmptyDiscountPrintsAsZero()
        Dim Lines() As String = PrintLines(2, #12/2/2026#, "B", 7)
        Assert.Contains("lblTerms: {\rtf1 Terms of store 2}", Lines)
        Assert.Contains("lblDiscount: 0.00", Lines)
        Assert.Contains("cellTaxBreakUp: Break Up:CGST:9.00,UTGST:9.00", Lines)
        Assert.Contains("cellStoreAddress: 2 Second Street, Goa.", Lines)
        Assert.Contains("cellPatientAddress: Goa", Lines)
    End Sub

    <Fact>
    Public Sub EachRowGetsItsAmountPerSaleUnit()
        Dim Report As XtraReport = Host.CreatePrint(1, #12/1/2026#, "A", 1, "Bill")
        Dim Rows As Data.DataRowCollection = CType(Report.DataSource, Data.DataSet).Tables("Product").Rows
        Assert.Equal({4.5, 5.0}, {Rows(0)("TotAmount"), Rows(1)("TotAmount")})
    End Sub

    <Fact>
    Public Sub ABillThatDoesNotExistThrowsWithTheStepAndTheProcedure()
        Dim Ex As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Host.CreatePrint(1, #12/1/2026#, "A", 99, "Bill"))
        Assert.Equal("Error At : 2     Error : Bill not found - ssp_BillCopyHeader4Print", Ex.Message)
    End Sub
End Class
