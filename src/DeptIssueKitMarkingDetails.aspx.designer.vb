Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class indent_deptissuekitmarkingdetails_aspx
        Inherits Global.Indent_DeptIssueKitMarkingDetails

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Indent/DeptIssueKitMarkingDetails.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/Indent/DeptIssueKitMarkingDetails.aspx"
                dependencies(1) = "~/Indent/DeptIssueKitMarkingDetails.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlTitle
            Return New HtmlTitle()
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "../css/EMRStyle.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "../css/EMRPatientRecord.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "../css/NSStyle.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "../CSS/jquery-DT-pagination.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim title As HtmlTitle = __BuildControl__control2()
            Dim link1, link2, link3, link4, link5 As HtmlLink
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(title)
            link1 = __BuildControl__control3()
            parser.AddParsedSubObject(link1)
            link2 = __BuildControl__control4()
            parser.AddParsedSubObject(link2)
            link3 = __BuildControl__control5()
            parser.AddParsedSubObject(link3)
            link4 = __BuildControl__control6()
            parser.AddParsedSubObject(link4)
            link5 = __BuildControl__control7()
            parser.AddParsedSubObject(link5)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 25562, True))
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As ScriptManager
            Dim manager As New ScriptManager()
            ScriptManager1 = manager
            manager.ID = "ScriptManager1"
            Return manager
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div class=""divNormalMessage"">" & vbCrLf & "                Processing.. Please Wait..." & vbCrLf & "            </div>" & vbCrLf & "        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControldivLoadMessage() As UpdateProgress
            Dim progress As New UpdateProgress()
            divLoadMessage = progress
            progress.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control8))
            progress.ID = "divLoadMessage"
            Return progress
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Label
            Dim lbl As New Label()
            lbl.TemplateControl = Me
            lbl.ApplyStyleSheetSkin(Me)
            Dim parser As IParserAccessor = lbl
            parser.AddParsedSubObject(New LiteralControl("Issue No "))
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtIssueno() As TextBox
            Dim txt As New TextBox()
            txtIssueno = txt
            txt.TemplateControl = Me
            txt.ApplyStyleSheetSkin(Me)
            txt.ID = "txtIssueno"
            txt.ReadOnly = True
            txt.CssClass = "DisblnTxtBx"
            Return txt
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Label
            Dim lbl As New Label()
            lbl.TemplateControl = Me
            lbl.ApplyStyleSheetSkin(Me)
            Dim parser As IParserAccessor = lbl
            parser.AddParsedSubObject(New LiteralControl("Issued Date "))
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtIssuedate() As TextBox
            Dim txt As New TextBox()
            txtIssuedate = txt
            txt.TemplateControl = Me
            txt.ApplyStyleSheetSkin(Me)
            txt.ID = "txtIssuedate"
            txt.ReadOnly = True
            txt.CssClass = "DisblnTxtBx"
            Return txt
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Label
            Dim lbl As New Label()
            lbl.TemplateControl = Me
            lbl.ApplyStyleSheetSkin(Me)
            Dim parser As IParserAccessor = lbl
            parser.AddParsedSubObject(New LiteralControl("Outlet "))
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtOutlet() As TextBox
            Dim txt As New TextBox()
            txtOutlet = txt
            txt.TemplateControl = Me
            txt.ApplyStyleSheetSkin(Me)
            txt.ID = "txtOutlet"
            txt.ReadOnly = True
            txt.CssClass = "DisblnTxtBx2"
            Return txt
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Label
            Dim lbl As New Label()
            lbl.TemplateControl = Me
            lbl.ApplyStyleSheetSkin(Me)
            Dim parser As IParserAccessor = lbl
            parser.AddParsedSubObject(New LiteralControl("Kit name"))
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtKitname() As TextBox
            Dim txt As New TextBox()
            txtKitname = txt
            txt.TemplateControl = Me
            txt.ApplyStyleSheetSkin(Me)
            txt.ID = "txtKitname"
            txt.ReadOnly = True
            txt.CssClass = "DisblnTxtBx2"
            Return txt
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25562, 1765, True))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                    <tr style=""text-indent: 8px; text-align: left;"">" & vbCrLf & "                        <td style=""width: 2%;"">" & vbCrLf & "                            ")
            literal.SetStaticString(1, vbCrLf & "                        </td>" & vbCrLf & "                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control16
            Return literal
        End Function

        Public Sub __DataBind__control16(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.DataItem("Slno"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                            ")
            literal.SetStaticString(1, vbCrLf & "                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control18
            Return literal
        End Function

        Public Sub __DataBind__control18(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.DataItem("ITC_DESC"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidItCode"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control19
            Return hidden
        End Function

        Public Sub __DataBinding__control19(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("it_code"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidSicSlno"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control20
            Return hidden
        End Function

        Public Sub __DataBinding__control20(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("imc_slno"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.TemplateControl = Me
            cell.ID = "Td1"
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 16%;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control18()
            Dim hidItCode, hidSicSlno As HtmlInputHidden
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            hidItCode = __BuildControl__control19()
            parser.AddParsedSubObject(hidItCode)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            hidSicSlno = __BuildControl__control20()
            parser.AddParsedSubObject(hidSicSlno)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                            ")
            literal.SetStaticString(1, vbCrLf & "                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control22
            Return literal
        End Function

        Public Sub __DataBind__control22(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.DataItem("MCC_DESC"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.TemplateControl = Me
            cell.ID = "Td2"
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 16%;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control22()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                            ")
            literal.SetStaticString(1, vbCrLf & "                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control24
            Return literal
        End Function

        Public Sub __DataBind__control24(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.DataItem("ITC_BATCHNO"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.TemplateControl = Me
            cell.ID = "Td3"
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 12%;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control24()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                            ")
            literal.SetStaticString(1, vbCrLf & "                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control26
            Return literal
        End Function

        Public Sub __DataBind__control26(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.DataItem("ITD_EXPDATE"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.TemplateControl = Me
            cell.ID = "Td4"
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 12%;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control26()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                            ")
            literal.SetStaticString(1, vbCrLf & "                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control28
            Return literal
        End Function

        Public Sub __DataBind__control28(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.DataItem("SIN_QTY"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.TemplateControl = Me
            cell.ID = "Td7"
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 8%;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control28()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                            ")
            literal.SetStaticString(1, vbCrLf & "                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control30
            Return literal
        End Function

        Public Sub __DataBind__control30(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.DataItem("ITN_MRP"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.TemplateControl = Me
            cell.ID = "Td6"
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 12%;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control30()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As HtmlInputCheckBox
            Dim check As New HtmlInputCheckBox()
            check.TemplateControl = Me
            DirectCast(check, IAttributeAccessor).SetAttribute("type", "checkbox")
            DirectCast(check, IAttributeAccessor).SetAttribute("class", "childcheck")
            check.ID = "chkmarkchild"
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidDocType"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control32
            Return hidden
        End Function

        Public Sub __DataBinding__control32(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("itc_doctype"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidDocNo"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control33
            Return hidden
        End Function

        Public Sub __DataBinding__control33(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("itc_docno"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidItcSlno"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control34
            Return hidden
        End Function

        Public Sub __DataBinding__control34(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("itc_slno"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Control)
            Dim slnoLiteral As DataBoundLiteralControl = __BuildControl__control16()
            Dim hidDocNo, hidItcSlno As HtmlInputHidden
            Dim cellDesc, cellCategory, cellBatch, cellExpiry, cellQty, cellMrp As HtmlTableCell
            Dim chkMarkChild As HtmlInputCheckBox
            Dim hidDocType As HtmlInputHidden
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(slnoLiteral)
            cellDesc = __BuildControl__control17()
            parser.AddParsedSubObject(cellDesc)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            cellCategory = __BuildControl__control21()
            parser.AddParsedSubObject(cellCategory)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            cellBatch = __BuildControl__control23()
            parser.AddParsedSubObject(cellBatch)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            cellExpiry = __BuildControl__control25()
            parser.AddParsedSubObject(cellExpiry)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            cellQty = __BuildControl__control27()
            parser.AddParsedSubObject(cellQty)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            cellMrp = __BuildControl__control29()
            parser.AddParsedSubObject(cellMrp)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <td style=""width: 12%;"">" & vbCrLf & "                            "))
            chkMarkChild = __BuildControl__control31()
            parser.AddParsedSubObject(chkMarkChild)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            hidDocType = __BuildControl__control32()
            parser.AddParsedSubObject(hidDocType)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            hidDocNo = __BuildControl__control33()
            parser.AddParsedSubObject(hidDocNo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            hidItcSlno = __BuildControl__control34()
            parser.AddParsedSubObject(hidItcSlno)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </table>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRptChildItemDetails() As Repeater
            Dim rpt As New Repeater()
            RptChildItemDetails = rpt
            rpt.TemplateControl = Me
            rpt.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control14))
            rpt.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control15))
            rpt.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control35))
            rpt.ID = "RptChildItemDetails"
            Return rpt
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBtnSave() As Button
            Dim btn As New Button()
            BtnSave = btn
            btn.TemplateControl = Me
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "BtnSave"
            btn.Text = " Save "
            btn.CssClass = "NewButton"
            DirectCast(btn, IAttributeAccessor).SetAttribute("Style", "padding: 5px;" & vbCrLf & "                    height: 37px; width: 100px;")
            btn.TabIndex = 4
            Return btn
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As Control)
            Dim lblIssueNo As Label
            Dim btn As Button
            Dim txtIssueNoBox As TextBox
            Dim lblIssuedDate As Label
            Dim txtIssuedDateBox As TextBox
            Dim lblOutlet As Label
            Dim txtOutletBox As TextBox
            Dim lblKitName As Label
            Dim txtKitNameBox As TextBox
            Dim rpt As Repeater
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div class="" infoHead"" style=""margin-top: 10px;"">" & vbCrLf & "                <table width=""70%"" cellspacing=""1%"">" & vbCrLf & "                    <tr class=""HundredPerW"">" & vbCrLf & "                        <td align=""left"">" & vbCrLf & "                            "))
            lblIssueNo = __BuildControl__control10()
            parser.AddParsedSubObject(lblIssueNo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            txtIssueNoBox = __BuildControltxtIssueno()
            parser.AddParsedSubObject(txtIssueNoBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td align=""left"">" & vbCrLf & "                            "))
            lblIssuedDate = __BuildControl__control11()
            parser.AddParsedSubObject(lblIssuedDate)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            txtIssuedDateBox = __BuildControltxtIssuedate()
            parser.AddParsedSubObject(txtIssuedDateBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td align=""left"">" & vbCrLf & "                            "))
            lblOutlet = __BuildControl__control12()
            parser.AddParsedSubObject(lblOutlet)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            txtOutletBox = __BuildControltxtOutlet()
            parser.AddParsedSubObject(txtOutletBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        " & vbCrLf & "                        <td align=""left"">" & vbCrLf & "                            "))
            lblKitName = __BuildControl__control13()
            parser.AddParsedSubObject(lblKitName)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            txtKitNameBox = __BuildControltxtKitname()
            parser.AddParsedSubObject(txtKitNameBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            </div>" & vbCrLf & "            <div class=""Clear"">" & vbCrLf & "            </div>" & vbCrLf & "            "))
            rpt = __BuildControlRptChildItemDetails()
            parser.AddParsedSubObject(rpt)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27327, 389, True))
            btn = __BuildControlBtnSave()
            parser.AddParsedSubObject(btn)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel1() As UpdatePanel
            Dim panel As New UpdatePanel()
            UpdatePanel1 = panel
            panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control9))
            panel.ID = "UpdatePanel1"
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim frm As New HtmlForm()
            form1 = frm
            frm.ID = "form1"
            Dim manager As ScriptManager
            Dim progress As UpdateProgress
            Dim panel As UpdatePanel
            Dim parser As IParserAccessor = frm
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            manager = __BuildControlScriptManager1()
            parser.AddParsedSubObject(manager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            progress = __BuildControldivLoadMessage()
            parser.AddParsedSubObject(progress)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""divMessage"" class=""divNormalMessage"" style=""display: none"">" & vbCrLf & "    </div>" & vbCrLf & "    "))
            panel = __BuildControlUpdatePanel1()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return frm
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As indent_deptissuekitmarkingdetails_aspx)
            InitializeCulture()
            Dim head As HtmlHead
            Dim frm As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            frm = __BuildControlform1()
            parser.AddParsedSubObject(frm)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -41905940
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
