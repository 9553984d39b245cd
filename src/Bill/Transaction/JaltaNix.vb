' Builds a printable bill layout for one sale transaction from database XML and returns it as an
' object. CreatePrint opens the connection, then fetches the header and detail XML for the date,
' series, number and store code set through the properties, plus the store's own details. It
' copies store, customer, tax and total values into named cells of the layout and binds its
' line-item cells to a DataSet read from the detail XML. Greetings and terms files and up to three
' header message options are added last. The properties must be set before CreatePrint runs, and
' any failure is rethrown with the last step label reached.
Option Strict Off
Imports System.Xml
Imports System.Data
Imports System.IO
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4BillPrint
Imports System.Text

Namespace Bill.Transaction
''' <summary>
''' Fills the JaltaNix bill layout for one transaction, identified by store, date, series and
''' number.
''' </summary>
Public Class JaltaNix
    Implements IBillPrint

    ''' <summary>
    ''' The store code is sent to the bill procedures as SCode. It also selects the store details,
    ''' the bill option parameters and the store-specific terms file name.
    ''' </summary>
    Private Print_StoreCode As Integer
    Public Property StoreCode As Integer Implements IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Private Print_TerminalNumber As Integer
    Public Property TerminalNumber As Integer Implements IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    Private Print_TransactionDate As Date
    Public Property TransactionDate As Date Implements IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Private Print_TransactionNumber As Integer
    Public Property TransactionNumber As Integer Implements IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    Private Print_TransactionSeries As String
    Public Property TransactionSeries As String Implements IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    ''' <summary>
    ''' CreatePrint overwrites this with the label it prints. Exactly "Bill" becomes "BILL", and any
    ''' other value, Nothing included, becomes "BILL COPY".
    ''' </summary>
    Private Print_Type As String
    Public Property Type As String Implements IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    Private Print_FilePath As String
    Public Property FilePath As String Implements IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Private Print_Mode As String
    Public Property Mode As String Implements IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    Private Print_ImagePath As String
    ''' <summary>
    ''' Opened by CreatePrint if it is not already open, and shared by every database helper in that
    ''' call.
    ''' </summary>
    Private Con As Data.Common.DbConnection
    Private Cmd As Data.Common.DbCommand
    Private rdr As Data.Common.DbDataReader
    ''' <summary>
    ''' Rebuilt on each CreatePrint call, so keys from an earlier call cannot remain. Its four keys
    ''' BDate, BSeries, BNumber and SCode feed both bill procedures.
    ''' </summary>
    Private ParamTable As Hashtable

    Private S As Store
    Private C As Currency
    Private CurDesc As String = ""
    Private Ref() As String
    Private Result As String = ""
    Public Function CreatePrint() As Object Implements IBillPrint.CreatePrint
        ' A text label set before each stage and reported by the catch block. The labels run from
        ' 0 to 10 with 8.1 set before 8, so they mark position in the code rather than numeric
        ' order.
        Dim CurrentStep As String = "0"
        Dim OptionsDocument As New XmlDocument
        
        Dim xn As XmlNode
        Dim DetailXML As String
        Dim HeaderXML As String
        Dim StoreXML As String
        Dim StoreDocument As XmlDocument = Nothing
        ' The layout object that every later step fills and that the method returns.
        Dim BillCopyListQuavivo As New RWBill4Quavivo()
        Dim sbAdd As New StringBuilder()
        Dim HeaderDocument As XmlDocument
        Dim StoreDetails4Print As XmlNode
        Dim DetailDocument As XmlDocument
        Dim FinalProdDS As DataSet
        Dim oColumn As DataColumn
        Dim BillOptionGroup As OptionGroup
        Dim ParamsXMLNode As XmlNode
        Dim QtyPrecision, RateGrossPrecision As String
        Try
            ParamTable = New Hashtable
            CurrentStep = "1"
            Con = Helper.GetConnection()
            If Con.State <> ConnectionState.Open Then Con.Open()
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ' Each helper returns XML text on success, and anything else is treated as an error
            ' message. That is why each result is checked for a BillInfo tag before it is parsed.
            HeaderXML = BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, 2)
            DetailXML = BillPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, 2)
            CurrentStep = "2"
            If HeaderXML.Contains("<BillInfo>") Then
                HeaderDocument = New XmlDocument
                HeaderDocument.LoadXml(HeaderXML)
            Else
                ' The returned text and the procedure name go into the exception, which the catch
                ' block wraps again, giving for example "Error At : 2     Error : <text> -
                ' ssp_BillCopyHeader4Print".
                Throw New ApplicationException(HeaderXML & " - " & "ssp_BillCopyHeader4Print")
            End If
            CurrentStep = "3"
            If DetailXML.Contains("<BillInfo>") Then
                DetailDocument = New XmlDocument
                DetailDocument.LoadXml(DetailXML)
            Else
                Throw New ApplicationException(DetailXML & " - " & "ssp_BillCopyDetail4Print")
            End If
            CurrentStep = "4"
            ' For an Integer, Nothing is 0, so the store lookup runs only for a nonzero store
            ' code.
            If Not StoreCode = Nothing Then
                ' The store procedure is called by name with the store code as its argument, and
                ' its result must contain a StoreDetails tag before it is parsed.
                StoreXML = BillPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
                If StoreXML.Contains("<StoreDetails>") Then
                    StoreDocument = New XmlDocument
                    StoreDocument.LoadXml(StoreXML)
                Else
                    Throw New ApplicationException(StoreXML & " - " & "ssp_GetStoreDetails4PrintOut")
                End If
            End If
            CurrentStep = "5"
            ' Only the first Store element under StoreDetails is used, and its attributes feed the
            ' store address and contact cells below.
            StoreDetails4Print = StoreDocument.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            ' The logo folder is the client name with ampersands and spaces removed, so a client
            ' name "A & B Co" gives the folder "ABCo".
            BillCopyListQuavivo.VELBEZALogo.ImageUrl = "/shopaid/logo/" & Setup.GetClientName(Con).Replace("&", "").Replace(" ", "") & "/quavivo.jpg"
            ' xn is the BillHeader element of the header XML, and the bill-level values below
            ' (customer, tax, totals, date) are read from its attributes.
            xn = HeaderDocument.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            If Not Setup.GetClientName(Con) = "" Then
                BillCopyListQuavivo.lblSetup.Text = Setup.GetClientName(Con)
            End If
            ' The store address is joined in sbAdd. Each address part is taken only when present
            ' and non-empty, and each part after the first is prefixed by a comma.
            If Not StoreDetails4Print.Attributes("Address1") Is Nothing AndAlso Not StoreDetails4Print.Attributes("Address1").Value = "" Then
                sbAdd.Append(StoreDetails4Print.Attributes("Address1").Value)
            End If
            If Not StoreDetails4Print.Attributes("Address2") Is Nothing AndAlso Not StoreDetails4Print.Attributes("Address2").Value = "" Then
                sbAdd.Append(", " & StoreDetails4Print.Attributes("Address2").Value)
            End If
            If Not StoreDetails4Print.Attributes("Address3") Is Nothing AndAlso Not StoreDetails4Print.Attributes("Address3").Value = "" Then
                sbAdd.Append(", " & StoreDetails4Print.Attributes("Address3").Value)
            End If

            ' CityName and Pincode are read without a null check, so both attributes must exist.
            ' For example, parts "A1", "", "A3" with city "C" and pincode "P" give "A1, A3, C -
            ' P.", and with an empty pincode the tail is ", C.".
            If Not StoreDetails4Print.Attributes("CityName").Value = "" And Not StoreDetails4Print.Attributes("Pincode").Value = "" Then
                sbAdd.Append(", " & StoreDetails4Print.Attributes("CityName").Value & " - " & StoreDetails4Print.Attributes("Pincode").Value & ".")
            Else
                sbAdd.Append(", " & StoreDetails4Print.Attributes("CityName").Value & ".")
            End If
            ' Mobile, LandLine, Email, DLNumber and CIN each fill their cell only when present and
            ' non-empty; otherwise the cell is left untouched.
            If Not StoreDetails4Print.Attributes("Mobile") Is Nothing AndAlso Not StoreDetails4Print.Attributes("Mobile").Value = "" Then
                BillCopyListQuavivo.cellPhone.Text = StoreDetails4Print.Attributes("Mobile").Value
            End If
            If Not StoreDetails4Print.Attributes("LandLine") Is Nothing AndAlso Not StoreDetails4Print.Attributes("LandLine").Value = "" Then
                BillCopyListQuavivo.cellLandline.Text = StoreDetails4Print.Attributes("LandLine").Value
            End If

            If Not StoreDetails4Print.Attributes("Email") Is Nothing AndAlso Not StoreDetails4Print.Attributes("Email").Value = "" Then
                BillCopyListQuavivo.cellEmail.Text = StoreDetails4Print.Attributes("Email").Value
            End If
            If Not StoreDetails4Print.Attributes("DLNumber") Is Nothing AndAlso Not StoreDetails4Print.Attributes("DLNumber").Value = "" Then
                BillCopyListQuavivo.cellDLNo.Text = StoreDetails4Print.Attributes("DLNumber").Value
            End If
            ' The store GSTIN is taken from the bill header attributes rather than from the store
            ' details.
            If Not xn.Attributes("StoreGSTIN") Is Nothing AndAlso Not xn.Attributes("StoreGSTIN").Value = "" Then
                BillCopyListQuavivo.cellTIN.Text = xn.Attributes("StoreGSTIN").Value
            End If


            If Not StoreDetails4Print.Attributes("CIN") Is Nothing AndAlso Not StoreDetails4Print.Attributes("CIN").Value = "" Then
                BillCopyListQuavivo.cellCIN.Text = StoreDetails4Print.Attributes("CIN").Value
            End If


            CurrentStep = "6"
            BillCopyListQuavivo.cellStoreAddress.Text = sbAdd.ToString()
            ' The builder is reset so it can be reused for the header message lines near the end.
            sbAdd = New StringBuilder()
            CurrentStep = "7"
            If Not xn.Attributes("BillNumber") Is Nothing AndAlso Not xn.Attributes("BillNumber").Value = "" Then
                BillCopyListQuavivo.cellBillNum.Text = xn.Attributes("BillNumber").Value
            End If

            If Not xn.Attributes("DoctorName") Is Nothing AndAlso Not xn.Attributes("DoctorName").Value = "" Then
                BillCopyListQuavivo.cellDoctorName.Text = xn.Attributes("DoctorName").Value
            End If

            ' A customer GSTIN is appended only when a customer name exists, giving for example "N
            ' , GSTIN : G".
            If Not xn.Attributes("CustomerName") Is Nothing AndAlso Not xn.Attributes("CustomerName").Value = "" Then
                Dim CustName As String = xn.Attributes("CustomerName").Value
                If Not xn.Attributes("GSTNumber") Is Nothing AndAlso Not xn.Attributes("GSTNumber").Value = "" Then
                    CustName = CustName + " , GSTIN : " + xn.Attributes("GSTNumber").Value
                End If
                BillCopyListQuavivo.cellPatientName.Text = CustName
            End If
            ' The customer mobile follows the same present-and-non-empty rule as the store fields.
            If Not xn.Attributes("CAMobile") Is Nothing AndAlso Not xn.Attributes("CAMobile").Value = "" Then
                BillCopyListQuavivo.cellPatientMobile.Text = xn.Attributes("CAMobile").Value
            End If
            CurrentStep = "8.1"

            ' Each customer address part ends with ", ", so the city closes the string. For
            ' example, "A1", "", "A3" with city "C" and pincode "P" give "A1, A3, C - P".
            ' CACityName and CAPincode are read without a null check.
            If Not xn.Attributes("Address1") Is Nothing AndAlso Not xn.Attributes("Address1").Value = "" Then
                BillCopyListQuavivo.cellPatientAddress.Text = xn.Attributes("Address1").Value + ", "
            End If

            If Not xn.Attributes("Address2") Is Nothing AndAlso Not xn.Attributes("Address2").Value = "" Then
                BillCopyListQuavivo.cellPatientAddress.Text += xn.Attributes("Address2").Value + ", "
            End If

            If Not xn.Attributes("Address3") Is Nothing AndAlso Not xn.Attributes("Address3").Value = "" Then
                BillCopyListQuavivo.cellPatientAddress.Text += xn.Attributes("Address3").Value + ", "
            End If

            If Not xn.Attributes("CACityName").Value = "" AndAlso Not xn.Attributes("CAPincode").Value = "" Then
                BillCopyListQuavivo.cellPatientAddress.Text += xn.Attributes("CACityName").Value + " - " + xn.Attributes("CAPincode").Value
            Else
                BillCopyListQuavivo.cellPatientAddress.Text += xn.Attributes("CACityName").Value
            End If
            CurrentStep = "8"
            sbAdd = New StringBuilder

            ' Place of supply is filled only when both the state name and the state value are
            ' present, joined as "Name & Value".
            If Not xn.Attributes("PODStateName") Is Nothing AndAlso Not xn.Attributes("PODStateName").Value = "" Then
                If Not xn.Attributes("PODState") Is Nothing AndAlso Not xn.Attributes("PODState").Value = "" Then
                    BillCopyListQuavivo.cellPOS.Text = xn.Attributes("PODStateName").Value & " & " & xn.Attributes("PODState").Value
                End If
            End If

            CurrentStep = "9"

            ' The printed label replaces the requested type in the field itself.
            If Print_Type = "Bill" Then
                Print_Type = "BILL"
            Else
                Print_Type = "BILL COPY"
            End If

            BillCopyListQuavivo.lblType.Text = Print_Type

            ' BillDate and BillTime are shown as stored, joined by " - ".
            BillCopyListQuavivo.cellDate.Text = xn.Attributes("BillDate").Value + " - " + xn.Attributes("BillTime").Value


            ' The detail XML is read a second time into a DataSet without a schema. The code
            ' expects the row table to be named Product, and the bindings below address it by that
            ' name.
            Dim sr As StringReader = New StringReader(DetailXML)
            FinalProdDS = New DataSet("Product")
            FinalProdDS.ReadXml(sr)
            CurrentStep = "9.5"
            ' TotAmount holds the amount per sale unit, so BillAmount 120 with SaleUnit 10 gives
            ' 12. A value that cannot convert makes CType throw, and the catch block reports step
            ' 9.5.
            oColumn = New DataColumn("TotAmount", GetType(Double))
            FinalProdDS.Tables("Product").Columns.Add(oColumn)
            For Each dr As DataRow In FinalProdDS.Tables("Product").Rows
                dr.Item("Quantity") = CType(dr.Item("Quantity"), Double)
                dr.Item("TotAmount") = CType(dr.Item("BillAmount"), Double) / CType(dr.Item("SaleUnit"), Double)
            Next

            CurrentStep = "10"
            QtyPrecision = Helper.GetPrecision4Trans()
            ' The report precision string becomes the format string of the amount binding below.
            RateGrossPrecision = Helper.GetPrecision4Reports()

            ' DataMember selects the Product table as the layout's row source, and each binding
            ' path names that table and a column in it.
            BillCopyListQuavivo.DataSource = FinalProdDS
            BillCopyListQuavivo.DataMember = "Product"
            BillCopyListQuavivo.cellSNo.DataBindings.Add("Text", FinalProdDS, "Product.SNo")
            BillCopyListQuavivo.cellQuantity.DataBindings.Add("Text", FinalProdDS, "Product.Quantity")
            BillCopyListQuavivo.cellParticulers.DataBindings.Add("Text", FinalProdDS, "Product.ProductName")
            BillCopyListQuavivo.cellBatch.DataBindings.Add("Text", FinalProdDS, "Product.BatchDescription")
            BillCopyListQuavivo.cellHSNCode.DataBindings.Add("Text", FinalProdDS, "Product.HSNCode")
            BillCopyListQuavivo.cellExp.DataBindings.Add("Text", FinalProdDS, "Product.ExpDate1")
            BillCopyListQuavivo.cellAmount.DataBindings.Add("Text", FinalProdDS, "Product.GrossWithDiscount", RateGrossPrecision)

            ' Totals are copied as text straight from the header attributes without reformatting.
            ' TotalItems, TotalVAT and BillAmount must exist.
            BillCopyListQuavivo.lblItems.Text = xn.Attributes("TotalItems").Value
            BillCopyListQuavivo.lblTax.Text = xn.Attributes("TotalVAT").Value

            BillCopyListQuavivo.lblTotal.Text = xn.Attributes("BillAmount").Value
            ' TaxType picks the breakdown: 1 lists CGST and SGST, 2 lists IGST, and 3 lists CGST
            ' and UTGST. CESS is added only when it parses above zero, and any other TaxType
            ' leaves "Break Up:" alone. For example, TaxType 1 with CGST 2.50, SGST 2.50 and CESS
            ' 1.00 builds "Break Up:CGST:2.50,SGST:2.50,CESS:1.00,".
            Dim TaxType As Integer = CType(xn.Attributes("TaxType").Value, Integer)
            Dim Taxstr As String = "Break Up:"
            If TaxType = 1 Then
                If Not xn.Attributes("CGST") Is Nothing AndAlso Not xn.Attributes("CGST").Value = "" Then
                    Taxstr = Taxstr + "CGST:" + xn.Attributes("CGST").Value + ","
                End If
                If Not xn.Attributes("SGST") Is Nothing AndAlso Not xn.Attributes("SGST").Value = "" Then
                    Taxstr = Taxstr + "SGST:" + xn.Attributes("SGST").Value + ","
                End If
                If Not xn.Attributes("CESS") Is Nothing AndAlso CType(xn.Attributes("CESS").Value, Double) > 0 Then
                    Taxstr = Taxstr + "CESS:" + xn.Attributes("CESS").Value + ","
                End If
            ElseIf TaxType = 2 Then
                If Not xn.Attributes("IGST") Is Nothing AndAlso Not xn.Attributes("IGST").Value = "" Then
                    Taxstr = Taxstr + "IGST:" + xn.Attributes("IGST").Value + ","
                End If
                If Not xn.Attributes("CESS") Is Nothing AndAlso CType(xn.Attributes("CESS").Value, Double) > 0 Then
                    Taxstr = Taxstr + "CESS:" + xn.Attributes("CESS").Value + ","
                End If
            ElseIf TaxType = 3 Then
                If Not xn.Attributes("CGST") Is Nothing AndAlso Not xn.Attributes("CGST").Value = "" Then
                    Taxstr = Taxstr + "CGST:" + xn.Attributes("CGST").Value + ","
                End If
                If Not xn.Attributes("UTGST") Is Nothing AndAlso Not xn.Attributes("UTGST").Value = "" Then
                    Taxstr = Taxstr + "UTGST:" + xn.Attributes("UTGST").Value + ","
                End If
                If Not xn.Attributes("CESS") Is Nothing AndAlso CType(xn.Attributes("CESS").Value, Double) > 0 Then
                    Taxstr = Taxstr + "CESS:" + xn.Attributes("CESS").Value + ","
                End If
            End If
            ' The check always passes because "Break Up:" alone is nine characters. TrimEnd
            ' drops the comma after the last tax part: "Break Up:CGST:9.00,SGST:9.00," becomes
            ' "Break Up:CGST:9.00,SGST:9.00", and "Break Up:" alone stays as it is.
            If Taxstr.Length > 1 Then
                BillCopyListQuavivo.cellTaxBreakUp.Text = Taxstr.TrimEnd(","c)
            End If
            ' An empty discount prints as "0.00", but the DiscountAmount attribute itself must be
            ' present.
            If Not xn.Attributes("DiscountAmount").Value = "" Then
                BillCopyListQuavivo.lblDiscount.Text = xn.Attributes("DiscountAmount").Value
            Else
                BillCopyListQuavivo.lblDiscount.Text = "0.00"
            End If

            ' The RTF files live under the client's parent folder. Greetings are optional, and the
            ' cell is left unset when the file is absent.
            If System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Helper.GetParentFolderName & "/Greetings/Greetings.rtf")) Then
                BillCopyListQuavivo.lblGreetings.LoadFile(System.Web.HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Helper.GetParentFolderName & "/Greetings/Greetings.rtf"))
            End If
            ' Terms prefer a file named after the store code, such as 12.rtf for store 12, and
            ' fall back to Terms.rtf. With neither file present, the terms cell is left unset.
            ' Existence is checked through Request.MapPath, and the load maps the same virtual
            ' path through Server.MapPath.
            If System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Helper.GetParentFolderName & "/Terms/" & Print_StoreCode.ToString() & ".rtf")) Then
                BillCopyListQuavivo.lblTerms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & Helper.GetParentFolderName & "/Terms/" & Print_StoreCode.ToString() & ".rtf"))
            Else
                If System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Helper.GetParentFolderName & "/Terms/Terms.rtf")) Then
                    BillCopyListQuavivo.lblTerms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & Helper.GetParentFolderName & "/Terms/Terms.rtf"))
                End If
            End If

            ' Header-Additional Lines-parameters
            sbAdd = New StringBuilder
            Dim ParameterKey As String = ""
            ' The option group is chosen by the expression string passed to OptionGroup, and its
            ' parameters are loaded as XML for this store code.
            BillOptionGroup = New OptionGroup("OptionGroupDescription = 'Bill'", Con)
            OptionsDocument.LoadXml(BillOptionGroup.GetOptionParametersXML(Print_StoreCode))
            ' The loop visits BillHeaderMessage1, 2 and 3 in that order. Each must exist as a
            ' Parameter node with a ParameterValue attribute, and only non-empty values are kept,
            ' each followed by a line break.
            For i As Integer = 0 To 2
                If i = 0 Then
                    ParameterKey = "BillHeaderMessage1"
                ElseIf i = 1 Then
                    ParameterKey = "BillHeaderMessage2"
                ElseIf i = 2 Then
                    ParameterKey = "BillHeaderMessage3"
                End If
                ParamsXMLNode = OptionsDocument.SelectSingleNode("//BillOptions/Parameter[@ParameterKey = '" & ParameterKey & "']")
                If Not ParamsXMLNode.Attributes("ParameterValue").Value = "" Then
                    sbAdd.Append(ParamsXMLNode.Attributes("ParameterValue").Value & vbCrLf)
                End If
            Next
            ' The header lines print under the client name.
            BillCopyListQuavivo.lblSetup.Text = (BillCopyListQuavivo.lblSetup.Text & vbCrLf & sbAdd.ToString()).Trim(vbCrLf.ToCharArray())
            ' The filled layout is returned as Object, matching the interface signature.
            Return BillCopyListQuavivo
        Catch ex As Exception
            ' The message carries the last CurrentStep value reached, so a failure can be placed in
            ' the sequence above.
            Throw New ApplicationException("Error At : " & CurrentStep & "     Error : " & ex.Message)
        Finally
            ' The Finally block runs on both the return path and the rethrow path, so the
            ' connection opened at step 1 is closed either way.
            If Not Con.State = ConnectionState.Closed Then Con.Close()
        End Try
    End Function
    
End Class
End Namespace
