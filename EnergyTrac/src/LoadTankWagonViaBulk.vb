' Builds a printed bill of lading and loading invoice for a tank wagon loaded from bulk, filling
' its labels in the constructor. It runs one query with the load details, then takes the header
' and shipping-origin address from the first returned row. It then walks every row twice: rows
' whose epa_group is not 9999 fill the message and total columns, and rows with 9999 fill the
' inventory columns. Emergency-contact text and the signer name come from the shared
' objConfiguration object, and the signer name is cleared once it has been used.
Imports System.IO

Public Class LoadTankWagonViaBulk

    ''' <summary>
    ''' The parameters go unchanged into the query, so the report's content is fixed once the
    ''' constructor returns.
    ''' </summary>
    Public Sub New(ByVal strDriverID As String, ByVal strDriverName As String, ByVal strTicketNo As String, ByVal strShipOrigin As String, ByVal strLoadTime As String, ByVal dtLoadDate As DateTime, ByVal strCompName As String, ByVal strAddr1 As String, ByVal strAddr2 As String, ByVal strEmergePhone As String, ByVal strCtOrPersPhone As String, ByVal strLocationID As String)


        MyBase.New()
        InitializeComponent()
        Dim tblGetBillOfLading As ET2000TSDataSetDaily.GetBillOfLadingDataTable
        Dim strShipAddr1 As String = ""
        Dim strShipAddr2 As String = ""
        Dim strCity As String = ""
        Dim strState As String = ""
        Dim strZip As String = ""

        GetBillOfLadingTableAdapter.GetData(strDriverID, strDriverName, strTicketNo, strShipOrigin, strLoadTime, dtLoadDate, strCompName, strAddr1, strAddr2, strEmergePhone, strCtOrPersPhone, strLocationID)
        ' Later steps read Rows(0) without checking the row count, so the query must return at
        ' least one row or indexing throws.
        tblGetBillOfLading = GetBillOfLadingTableAdapter.GetData(strDriverID, strDriverName, strTicketNo, strShipOrigin, strLoadTime, dtLoadDate, strCompName, strAddr1, strAddr2, strEmergePhone, strCtOrPersPhone, strLocationID)

        ' Each address part falls back to an empty string when it is DBNull, so the blank tests
        ' further down decide which parts are printed.
        If Not IsDBNull(tblGetBillOfLading.Rows(0).Item("addr1")) Then
            strShipAddr1 = tblGetBillOfLading.Rows(0).Item("addr1").ToString.Trim
        Else
            strShipAddr1 = ""
        End If
        If Not IsDBNull(tblGetBillOfLading.Rows(0).Item("addr2")) Then
            strShipAddr2 = tblGetBillOfLading.Rows(0).Item("addr2").ToString.Trim
        Else
            strShipAddr2 = ""
        End If
        If Not IsDBNull(tblGetBillOfLading.Rows(0).Item("city")) Then
            strCity = tblGetBillOfLading.Rows(0).Item("city").ToString.Trim
        Else
            strCity = ""
        End If
        If Not IsDBNull(tblGetBillOfLading.Rows(0).Item("state")) Then
            strState = tblGetBillOfLading.Rows(0).Item("state").ToString.Trim
        Else
            strState = ""
        End If
        If Not IsDBNull(tblGetBillOfLading.Rows(0).Item("zip")) Then
            strZip = tblGetBillOfLading.Rows(0).Item("zip").ToString.Trim
        Else
            strZip = ""
        End If
        ' The company name and its two address lines are joined with runs of 100 spaces rather
        ' than line breaks, and these columns are not checked for DBNull.
        XrLabel1.Text = tblGetBillOfLading.Rows(0).Item("CoopName") & Space(100) & tblGetBillOfLading.Rows(0).Item("CoopAddr1") & Space(100) & tblGetBillOfLading.Rows(0).Item("CoopAddr2")
        XrLabel4.Text = "BILL OF LADING / LOADING INVOICE"
        XrLabel7.Text = "Date : " & Date.Today
        XrLabel10.Text = "Shipping Origin: "
        XrLabel11.Text = tblGetBillOfLading.Rows(0).Item("shipping_origin").ToString.Trim
        ' City, state and zip are added only when addr1 is non-blank. For example, origin "Yard",
        ' addr1 "12 Main", city "Ames", state "IA" and zip "50010" give "Yard", 100 spaces, "12
        ' Main", 100 spaces, "Ames, IA 50010".
        If Trim(strShipAddr1) <> "" Then
            XrLabel11.Text = XrLabel11.Text & Space(100) & strShipAddr1
            If Trim(strShipAddr2) <> "" Then
                XrLabel11.Text = XrLabel11.Text & " " & strShipAddr2
            End If
            If Trim(strCity) <> "" Then
                If Trim(strState) <> "" Then
                    XrLabel11.Text = XrLabel11.Text & Space(100) & Trim(strCity) & ", " & Trim(strState) & Space(1) & Trim(strZip)
                Else
                    ' With a blank state, this gives city, two spaces, then zip, for example "Ames
                    ' 50010".
                    XrLabel11.Text = XrLabel11.Text & Space(100) & Trim(strCity) & Space(1) & Trim(strState) & Space(1) & Trim(strZip)
                End If
            End If
        End If

        ' Only "C" selects the CHEMTREC wording; any other value, including empty, selects PERS.
        ' The phone number and customer code are filled the same way in both branches.
        If objConfiguration.CtOrPersPhone = "C" Then
            XrLabel16.Text = "For CHEMICAL EMERGENCY"
            XrLabel17.Text = "Spill, Leak, Fire, Exposure, or Accident"
            XrLabel18.Text = "CALL CHEMTREC DAY or NIGHT"
            XrLabel19.Text = objConfiguration.EmergencyPhoneNumber
            If objConfiguration.EmergencyCustomerCode.Trim <> "" Then
                XrLabel20.Text = "Customer #: " & objConfiguration.EmergencyCustomerCode
            Else
                XrLabel20.Text = " "
            End If
        Else
            XrLabel16.Text = "For CHEMICAL EMERGENCY"
            XrLabel17.Text = "Spill, Leak, Fire, Exposure, or Accident"
            XrLabel18.Text = "CALL PERS DAY or NIGHT"
            XrLabel19.Text = objConfiguration.EmergencyPhoneNumber
            If objConfiguration.EmergencyCustomerCode.Trim <> "" Then
                XrLabel20.Text = "Customer #: " & objConfiguration.EmergencyCustomerCode
            Else
                XrLabel20.Text = " "
            End If
        End If

        For i As Integer = 0 To tblGetBillOfLading.Rows.Count - 1

            ' Non-9999 rows each add exactly one line to both XrLabel13 and XrLabel14, which keeps
            ' the two columns aligned line for line.
            If tblGetBillOfLading.Rows(i).Item("epa_group") <> 9999 Then

                If Not IsDBNull(tblGetBillOfLading.Rows(i).Item("total_inv")) Then
                    XrLabel13.Text = XrLabel13.Text & Trim(tblGetBillOfLading.Rows(i).Item("msg1")) & " " & Trim(tblGetBillOfLading.Rows(i).Item("msg2")) & Space(40) & vbCrLf
                    ' The total is formatted with two decimals and grouping, for example 1234.5
                    ' gives "1,234.50".
                    XrLabel14.Text = XrLabel14.Text & Trim(FormatNumber(tblGetBillOfLading.Rows(i).Item("total_inv"), 2)) & Space(40) & vbCrLf
                Else
                    XrLabel13.Text = XrLabel13.Text & Trim(tblGetBillOfLading.Rows(i).Item("msg1")) & "" & Trim(tblGetBillOfLading.Rows(i).Item("msg2")) & Space(40) & vbCrLf
                    ' When total_inv is DBNull, the total column still gets a line of padding, so
                    ' the message and total stay on the same line.
                    XrLabel14.Text = XrLabel14.Text & Space(40) & vbCrLf

                End If
            End If

        Next

        For i As Integer = 0 To tblGetBillOfLading.Rows.Count - 1
            If tblGetBillOfLading.Rows(i).Item("epa_group") = 9999 Then
                ' indesc is padded to 46 characters, for example "Diesel" (6) gets 40 spaces. A
                ' description longer than 46 characters gives Space a negative count, which
                ' throws.
                XrLabel26.Text = XrLabel26.Text & tblGetBillOfLading.Rows(i).Item("indesc") & Space(46 - Len(tblGetBillOfLading.Rows(i).Item("indesc"))) & Space(50) & vbCrLf
                ' Each inventory figure gets one decimal and is right-aligned in 8 characters, for
                ' example 250 gives "   250.0". Values already 8 characters or longer are not
                ' padded.
                XrLabel27.Text = XrLabel27.Text & FormatNumber(tblGetBillOfLading.Rows(i).Item("beg_inv"), 1).ToString.PadLeft(8, " ") & Space(30) & vbCrLf
                XrLabel28.Text = XrLabel28.Text & FormatNumber(tblGetBillOfLading.Rows(i).Item("loaded"), 1).ToString.PadLeft(8, " ") & Space(30) & vbCrLf
                XrLabel29.Text = XrLabel29.Text & FormatNumber(tblGetBillOfLading.Rows(i).Item("sub_total"), 1).ToString.PadLeft(8, " ") & Space(30) & vbCrLf
                XrLabel30.Text = XrLabel30.Text & FormatNumber(tblGetBillOfLading.Rows(i).Item("returned"), 1).ToString.PadLeft(8, " ") & Space(30) & vbCrLf
                XrLabel31.Text = XrLabel31.Text & FormatNumber(tblGetBillOfLading.Rows(i).Item("end_inv"), 1).ToString.PadLeft(8, " ") & Space(30) & vbCrLf
            End If
        Next
        XrLabel25.Text = "This fuel loaded on one (1) cargo tank."

        XrLabel38.Text = "This is to certify that the above material is properly classified, described, packaged, marked and labeled and are in proper condition for transportation according to the applicable regulations of the Department of Transportation."
        XrLabel39.Text = "* BY INITIALING OR SIGNING , CARRIER ATTESTS THAT:"
        XrLabel40.Text = "1. CARRIER HAS IN POSSESSION CURRENT D.O.T. EMERGENCY RESPONSE GUIDEBOOK."
        XrLabel41.Text = "2. PRODUCT LOADED IS THE SAME AS PRODUCT IMPRINTED ON THIS MANIFEST"

        If File.Exists(Application.StartupPath & "\Driversign.jpeg") Then
            ' Opening a FileStream with read access and copying into a new Bitmap means the
            ' displayed image does not depend on the stream once it is closed. Image.FromStream
            ' needs its stream open for as long as that image lives.
            Using fs As New FileStream(Application.StartupPath & "\Driversign.jpeg", FileMode.Open, FileAccess.Read)
                Using img As Image = Image.FromStream(fs)
                    XrPictureBox1.Image = New System.Drawing.Bitmap(img)
                End Using
            End Using
        Else
            XrPictureBox1.Image = Nothing

        End If

        ' The signer name is used once and then cleared, so a later report shows no signer unless
        ' the name is set again.
        XrLabel23.Text = objConfiguration.Signername.Trim
        objConfiguration.Signername = ""

    End Sub

End Class
