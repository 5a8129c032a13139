' Reads the XML text of a scanned identity QR code posted back in a hidden field and shows its
' fields in labels for checking. On every load the page first runs a session check, and the read
' button handler does the parsing. The handler cleans the posted text, parses it, and picks one of
' two layouts: a QDA root whose address sits in one comma-separated attribute, or a
' PrintLetterBarcodeData root with one attribute per field. CheckNothing turns missing attributes
' and array slots into empty strings so that each label assignment gets text.
Imports System.Xml

Partial Class TV_TVAadharReader
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' A new GenFunction is created with each page instance, so each request gets its own.
    ''' </summary>
    Dim _genFun As New GenFunction

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load runs before the postback click handler, so this check comes before any scan is
        ' read.
        _genFun.CheckTVSession()
    End Sub

    Protected Sub btnRead_ServerClick(sender As Object, e As System.EventArgs) Handles btnRead.ServerClick
        ' The scan is posted in hdnData; one shorter than "<?xml" is not read.
        If hdnData.Value.Length >= 5 Then
            ' Every '@' becomes '<', including any inside attribute values.
            Dim _QrString As String = hdnData.Value.Replace("@", "<")

            ' Leading text before the XML declaration is dropped, e.g. "abc<?xml ..." keeps the
            ' text from index 3 on.
            If _QrString.Substring(0, 5) <> "<?xml" And _QrString.IndexOf("<?xml") >= 0 Then
                _QrString = _QrString.Substring(_QrString.IndexOf("<?xml"))
            End If

            ' Malformed text throws here, and nothing in this handler catches it.
            XElement.Parse(_QrString)
            Dim xmlDoc As New XmlDocument
            ' With no resolver set, external DTDs and entities are not fetched while loading.
            xmlDoc.XmlResolver = Nothing
            xmlDoc.LoadXml(_QrString)

            ' The upper-cased search picks the branch, but the XPath below is case-sensitive, so a
            ' root written "<qda" enters this branch, matches no node and leaves every label
            ' unchanged.
            If _QrString.ToUpper().IndexOf("<QDA") >= 0 Then
                For Each node As XmlNode In xmlDoc.SelectNodes("/QDA")
                    lblUID.InnerText = CheckNothing(node.Attributes("u"))
                    lblName.InnerText = CheckNothing(node.Attributes("n"))
                    lblGender.InnerText = CheckNothing(node.Attributes("g"))
                    ' A missing gender attribute gives "", which falls to Case Else and shows
                    ' "Others".
                    Select Case lblGender.InnerText.Trim()
                        Case "M"
                            lblGender.InnerText = "Male"
                        Case "F"
                            lblGender.InnerText = "Female"
                        Case "T"
                            lblGender.InnerText = "Transgender"
                        Case Else
                            lblGender.InnerText = "Others"
                    End Select
                    Dim _Address As String = CheckNothing(node.Attributes("a"))
                    ' Parts 0 to 6 go in order to lblHouse, lblLM, lblLOC, lblSubDistrict,
                    ' lblDistrict, lblState and lblPC; missing parts show empty and any later
                    ' parts are not shown.
                    Dim _AddressSplit As String() = _Address.Split(","c)
                    ' ReDim Preserve adds Nothing slots up to index 6, and CheckNothing turns them
                    ' into "", so "12,Main,Town" fills only the first three labels. Parts are not
                    ' trimmed.
                    If _AddressSplit.Length < 7 Then ReDim Preserve _AddressSplit(6)
                    lblHouse.InnerText = CheckNothing(_AddressSplit(0))
                    lblLM.InnerText = CheckNothing(_AddressSplit(1))
                    lblLOC.InnerText = CheckNothing(_AddressSplit(2))
                    lblSubDistrict.InnerText = CheckNothing(_AddressSplit(3))
                    lblDistrict.InnerText = CheckNothing(_AddressSplit(4))
                    lblState.InnerText = CheckNothing(_AddressSplit(5))
                    lblPC.InnerText = CheckNothing(_AddressSplit(6))
                    ' Dashes become slashes, e.g. "01-02-1990" shows as "01/02/1990". The other
                    ' layout shows its date unchanged.
                    lblDOB.InnerText = CheckNothing(node.Attributes("d")).Replace("-", "/")
                    ' The panels switch only inside the loop, so if no root node matched, the
                    ' reader panel stays visible.
                    ReaderDiv.Visible = False
                    VerifyDataDiv.Visible = True
                Next
            Else
                ' This branch also fills lblYOB, lblGName, lblVTC and lblStreet, which the QDA
                ' branch never sets.
                For Each node As XmlNode In xmlDoc.SelectNodes("/PrintLetterBarcodeData")
                    lblUID.InnerText = CheckNothing(node.Attributes("uid"))
                    lblName.InnerText = CheckNothing(node.Attributes("name"))
                    lblGender.InnerText = CheckNothing(node.Attributes("gender"))

                    Select Case lblGender.InnerText.Trim()
                        Case "M"
                            lblGender.InnerText = "Male"
                        Case "F"
                            lblGender.InnerText = "Female"
                        Case "T"
                            lblGender.InnerText = "Transgender"
                        Case Else
                            lblGender.InnerText = "Others"
                    End Select

                    lblYOB.InnerText = CheckNothing(node.Attributes("yob"))
                    lblGName.InnerText = CheckNothing(node.Attributes("gname"))
                    lblHouse.InnerText = CheckNothing(node.Attributes("house"))
                    lblLM.InnerText = CheckNothing(node.Attributes("lm"))
                    lblLOC.InnerText = CheckNothing(node.Attributes("loc"))
                    lblVTC.InnerText = CheckNothing(node.Attributes("vtc"))
                    lblSubDistrict.InnerText = CheckNothing(node.Attributes("subdist"))
                    lblDistrict.InnerText = CheckNothing(node.Attributes("dist"))
                    lblState.InnerText = CheckNothing(node.Attributes("state"))
                    lblPC.InnerText = CheckNothing(node.Attributes("pc"))
                    lblDOB.InnerText = CheckNothing(node.Attributes("dob"))
                    lblStreet.InnerText = CheckNothing(node.Attributes("street"))
                    ReaderDiv.Visible = False
                    VerifyDataDiv.Visible = True
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' A non-string object is read through late binding, so it must expose a Value member, as the
    ''' XmlAttribute arguments above do.
    ''' </summary>
    Public Function CheckNothing(Obj As Object) As String
        If Obj Is Nothing Then
            Return ""
        ElseIf TypeOf Obj Is String Then
            Return CStr(Obj)
        Else
            Return Obj.Value.ToString()
        End If
    End Function
End Class
