''' <summary>
''' Does the hosting web application's part for one bill: starts an ASP.NET application host on
''' the web root www/, asks it for the bill's print and writes the report to standard output.
''' Arguments: store code, bill date, series, number, type.
''' </summary>
Public Module Program

    Function Main(ByVal args() As String) As Integer
        Dim Root As String = IO.Path.GetDirectoryName(AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c))
        Dim Host As BillHost = CType(Web.Hosting.ApplicationHost.CreateApplicationHost(GetType(BillHost), "/", Root), BillHost)
        Try
            Console.Write(Describe(Host.CreatePrint(CInt(args(0)), CDate(args(1)), args(2), CInt(args(3)), args(4))))
            Return 0
        Catch ex As Exception
            Console.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' The report as text: each control's name and text where a text is set, the logo's ImageUrl,
    ''' the RTF of the rich texts, then a line for each item row with the detail cells' bound values.
    ''' </summary>
    Function Describe(ByVal Report As XtraReport) As String
        Dim Text As New Text.StringBuilder
        Dim Bindings As New List(Of XRBinding)
        For Each Control As XRControl In AllControls(Report)
            Bindings.AddRange(Control.DataBindings)
            If TypeOf Control Is XRPictureBox Then
                Text.AppendLine(Control.Name & ": " & CType(Control, XRPictureBox).ImageUrl)
            ElseIf TypeOf Control Is XRRichText Then
                Text.AppendLine(Control.Name & ": " & CType(Control, XRRichText).SerializableRtfString)
            ElseIf Not String.IsNullOrEmpty(Control.Text) Then
                Text.AppendLine(Control.Name & ": " & Control.Text)
            End If
        Next
        Dim Items As Data.DataTable = CType(Report.DataSource, Data.DataSet).Tables(Report.DataMember)
        For Each Row As Data.DataRow In Items.Rows
            Dim Values As New List(Of String)
            For Each Binding As XRBinding In Bindings
                Dim Format As String = If(String.IsNullOrEmpty(Binding.FormatString), "{0}", Binding.FormatString)
                Values.Add(String.Format(Format, Row(Binding.DataMember.Substring(Report.DataMember.Length + 1))))
            Next
            Text.AppendLine("Item: " & String.Join(" | ", Values))
        Next
        Return Text.ToString()
    End Function

    ''' <summary>Every control of the report, band by band, tables by row and cell.</summary>
    Function AllControls(ByVal Parent As XRControl) As List(Of XRControl)
        Dim Found As New List(Of XRControl)
        Dim Children As New List(Of XRControl)(Parent.Controls)
        If TypeOf Parent Is XtraReport Then Children.AddRange(CType(Parent, XtraReport).Bands)
        If TypeOf Parent Is XRTable Then Children.AddRange(CType(Parent, XRTable).Rows)
        If TypeOf Parent Is XRTableRow Then Children.AddRange(CType(Parent, XRTableRow).Cells)
        For Each Child As XRControl In Children
            Found.Add(Child)
            Found.AddRange(AllControls(Child))
        Next
        Return Found
    End Function

End Module

''' <summary>
''' Lives in the application host's domain and creates the bill print there, as the web
''' application does, inside a web request.
''' </summary>
Public Class BillHost
    Inherits MarshalByRefObject

    Public Function CreatePrint(ByVal StoreCode As Integer, ByVal BillDate As Date, ByVal Series As String, ByVal Number As Integer, ByVal Type As String) As XtraReport
        Web.HttpContext.Current = New Web.HttpContext(New Web.Hosting.SimpleWorkerRequest("default.aspx", "", New IO.StringWriter()))
        Dim Print As Fennoren.Shopaid.Interfaces.IBillPrint = New Fennoren.Bill.Transaction.JaltaNix()
        Print.StoreCode = StoreCode
        Print.TransactionDate = BillDate
        Print.TransactionSeries = Series
        Print.TransactionNumber = Number
        Print.Type = Type
        Return CType(Print.CreatePrint(), XtraReport)
    End Function

End Class
