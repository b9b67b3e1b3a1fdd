Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_dentalorderingsummary_aspx
    Inherits Global.EMR_DentalOrderingSummary

    ''' <summary>
    ''' Shared, so every instance of the page hands this same reference to SetStringResourcePointer
    ''' in FrameworkInitialize before any resource-based literal is created.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' Also shared across instances, and passed to AddWrappedFileDependencies only after the whole
    ''' control tree has been built.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Builds the order panel from a resource block, the procedure image, a literal that closes one
    ''' div and opens the content div, and the order summary div, in that order, because children
    ''' render in the order they are added.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivOrder() As HtmlGenericControl
        Dim orderDiv As New HtmlGenericControl("div")
        divOrder = orderDiv
        orderDiv.TemplateControl = Me
        orderDiv.ID = "divOrder"
        ' Class and style go through IAttributeAccessor, so they are written verbatim, and they
        ' match divDiagnosis exactly, so the two panels share one look.
        CType(orderDiv, IAttributeAccessor).SetAttribute("class", "TSDashBoard FourtyPerW LGBorder LGShadow")
        CType(orderDiv, IAttributeAccessor).SetAttribute("style", "overflow: visible;")
        ' A control with Visible set to False renders nothing, children included, so this panel
        ' stays out of the HTML until code sets it back to True.
        orderDiv.Visible = False
        Dim procedureImage As HtmlImage
        Dim summaryDiv As HtmlGenericControl
        Dim parser As IParserAccessor = orderDiv
        ' The resource blocks in this file lie end to end: 42303 + 339 = 42642, where the repeater
        ' header starts, and 42642 + 1429 = 44071, where the diagnosis block starts. Each offset
        ' and length must stay in step with the page resource.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42303, 339, True))
        procedureImage = __BuildControlImgProcedure()
        parser.AddParsedSubObject(procedureImage)
        ' This literal begins by closing a div, so the resource block before it must leave exactly
        ' one div open around the image.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                        <div class='DashContent' style='margin-bottom: 0px; overflow: visible'>" & vbCrLf & "                            "))
        summaryDiv = __BuildControldivOrderSummary()
        parser.AddParsedSubObject(summaryDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    "))
        Return orderDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlimgDiagnosis() As HtmlImage
        Dim diagnosisImage As New HtmlImage()
        imgDiagnosis = diagnosisImage
        CType(diagnosisImage, IAttributeAccessor).SetAttribute("style", "height: 100%; width: 100%; z-index: 24;")
        diagnosisImage.ID = "imgDiagnosis"
        diagnosisImage.Src = ""
        ' HtmlImage has no property for a data- attribute, so it is set through IAttributeAccessor
        ' and rendered as written.
        CType(diagnosisImage, IAttributeAccessor).SetAttribute("data-url", "")
        Return diagnosisImage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' The footer template only closes tbody and table, so this 1429-character header block is
        ' where they must be opened, or each row would land outside a table.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42642, 1429, True))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As DataBoundLiteralControl
        ' Seven static strings and six bound strings render alternately, static 0, bound 0, static
        ' 1 and so on up to bound 5 and static 6, so one row gets exactly six cells.
        Dim rowLiteral As New DataBoundLiteralControl(7, 6)
        rowLiteral.TemplateControl = Me
        ' Static 0 opens the row and its first cell, each middle string closes one cell and opens
        ' the next, and static 6 closes the last cell and the row.
        rowLiteral.SetStaticString(0, vbCrLf & "                                        <tr class=""TableData"" style=""border-top: 2px solid rgb(0, 0, 0);"">" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        rowLiteral.SetStaticString(1, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        rowLiteral.SetStaticString(2, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        rowLiteral.SetStaticString(3, vbCrLf & "                                            </td>" & vbCrLf & "                                              <td>" & vbCrLf & "                                                ")
        rowLiteral.SetStaticString(4, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        rowLiteral.SetStaticString(5, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                 ")
        rowLiteral.SetStaticString(6, vbCrLf & "                                             " & vbCrLf & "                                            </td>" & vbCrLf & "                                      " & vbCrLf & "                                        </tr>" & vbCrLf & "                                    ")
        ' The six bound strings are only filled by this handler when the item is data bound, so
        ' without it every cell of the row renders empty.
        AddHandler rowLiteral.DataBinding, AddressOf __DataBind__control16
        Return rowLiteral
    End Function

    Public Sub __DataBind__control16(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' BindingContainer is the RepeaterItem this template was instantiated in, so the cast
        ' throws if the literal is ever used outside the repeater's item template.
        Container = CType(target.BindingContainer, RepeaterItem)
        ' Columns are looked up by name, so the bound data must expose ToothNo, Surface, ICD_DESC,
        ' ICD_CODE, ICD_LEVEL and ICD_TYPE, and the index order sets the cell order left to right.
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("ToothNo"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("Surface"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, System.Convert.ToString(Container.DataItem("ICD_DESC"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(3, System.Convert.ToString(Container.DataItem("ICD_CODE"), CultureInfo.CurrentCulture))
        ' Val reads the value's leading number, so "1" gives 1 and Principal, while "2" gives 2
        ' and Secondary. Any value that does not come out as 1 falls to Secondary.
        target.SetDataBoundString(4, System.Convert.ToString(IIf(Val(Container.DataItem("ICD_LEVEL")) = 1, "Principal", "Secondary"), CultureInfo.CurrentCulture))
        ' The same rule applies here: a value that reads as 1 shows Provisional, and every other
        ' value shows Final.
        target.SetDataBoundString(5, System.Convert.ToString(IIf(Val(Container.DataItem("ICD_TYPE")) = 1, "Provisional", "Final"), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Control)
        ' The item template is instantiated once per data item, so each row gets a fresh literal
        ' with its own DataBinding handler.
        Dim rowLiteral As DataBoundLiteralControl = __BuildControl__control16()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(rowLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </tbody> </table>" & vbCrLf & "                                    "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrptDiagnosis() As Repeater
        Dim diagnosisRepeater As New Repeater()
        rptDiagnosis = diagnosisRepeater
        ' A Repeater renders the header once, the item template once per data item, and the footer
        ' once, so the table tags balance only when all three templates are set together.
        diagnosisRepeater.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control14))
        diagnosisRepeater.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control15))
        diagnosisRepeater.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control17))
        diagnosisRepeater.ID = "rptDiagnosis"
        Return diagnosisRepeater
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivDiagSummary() As HtmlGenericControl
        Dim summaryDiv As New HtmlGenericControl("div")
        divDiagSummary = summaryDiv
        summaryDiv.ID = "divDiagSummary"
        Dim diagnosisRepeater As Repeater
        Dim parser As IParserAccessor = summaryDiv
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        diagnosisRepeater = __BuildControlrptDiagnosis()
        parser.AddParsedSubObject(diagnosisRepeater)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return summaryDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivDiagnosis() As HtmlGenericControl
        Dim diagnosisDiv As New HtmlGenericControl("div")
        divDiagnosis = diagnosisDiv
        diagnosisDiv.TemplateControl = Me
        diagnosisDiv.ID = "divDiagnosis"
        CType(diagnosisDiv, IAttributeAccessor).SetAttribute("class", "TSDashBoard FourtyPerW LGBorder LGShadow")
        CType(diagnosisDiv, IAttributeAccessor).SetAttribute("style", "overflow: visible;")
        ' Hidden at build time for the same reason as divOrder, since both panels are built with
        ' Visible False.
        diagnosisDiv.Visible = False
        Dim diagnosisImage As HtmlImage
        Dim summaryDiv As HtmlGenericControl
        Dim parser As IParserAccessor = diagnosisDiv
        ' 44071 is exactly where the header block ends (42642 + 1429), and 44071 + 335 = 44406 is
        ' where the PrintAreaBottom block begins.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44071, 335, True))
        diagnosisImage = __BuildControlimgDiagnosis()
        parser.AddParsedSubObject(diagnosisImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                        <div class='DashContent' style='margin-bottom: 0px; overflow: visible'>" & vbCrLf & "                            "))
        summaryDiv = __BuildControldivDiagSummary()
        parser.AddParsedSubObject(summaryDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    "))
        Return diagnosisDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPrintAreaBottom() As HtmlGenericControl
        Dim bottomDiv As New HtmlGenericControl("div")
        PrintAreaBottom = bottomDiv
        bottomDiv.TemplateControl = Me
        bottomDiv.ID = "PrintAreaBottom"
        ' Unlike Visible set to False, display: none still sends the div and its contents to the
        ' browser, only without showing them.
        CType(bottomDiv, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = bottomDiv
        ' 44406 + 1144 = 45550, the offset at which the form's own resource block starts.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44406, 1144, True))
        Return bottomDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As Control)
        Dim showButton As HtmlInputButton
        Dim printAreaDivCtrl, examEntryDiv, examChartDiv, orderDiv, diagnosisDiv, bottomDiv As HtmlGenericControl
        Dim parser As IParserAccessor = __ctrl
        ' Opens divContent, which only the last literal of this method closes, so every panel
        ' added in between renders inside it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div id=""divContent"" class=""DentSummaryContent"">" & vbCrLf & "                    "))
        showButton = __BuildControlbtShow()
        parser.AddParsedSubObject(showButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        printAreaDivCtrl = __BuildControlPrintAreaDiv()
        parser.AddParsedSubObject(printAreaDivCtrl)
        ' This no-content message is static markup, and nothing in this method hides it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""cssNoContent"">There is no Dental summary available.</div>" & vbCrLf & "                    " & vbCrLf & vbCrLf & "                    " & vbCrLf & "                    "))
        examEntryDiv = __BuildControldivExmEntry()
        parser.AddParsedSubObject(examEntryDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        examChartDiv = __BuildControldiExmChrt()
        parser.AddParsedSubObject(examChartDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                  " & vbCrLf & "                    "))
        orderDiv = __BuildControldivOrder()
        parser.AddParsedSubObject(orderDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    "))
        diagnosisDiv = __BuildControldivDiagnosis()
        parser.AddParsedSubObject(diagnosisDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        bottomDiv = __BuildControlPrintAreaBottom()
        parser.AddParsedSubObject(bottomDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        ' The trigger names the button only by this ID string, so changing btShow's ID without
        ' changing this string breaks the link between them.
        trigger.ControlID = "btShow"
        ' ServerClick makes the button's click an asynchronous postback that refreshes
        ' UpdatePanel1.
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As UpdatePanelTriggerCollection)
        Dim trigger As AsyncPostBackTrigger = __BuildControl__control19()
        __ctrl.Add(trigger)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel1() As UpdatePanel
        Dim panel As New UpdatePanel()
        UpdatePanel1 = panel
        ' The content is a template, so __BuildControl__control9 builds the dashboard panels only
        ' when the panel instantiates its template, not at this point.
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control9))
        panel.ID = "UpdatePanel1"
        ' In Conditional mode the panel refreshes on an asynchronous postback only when one of its
        ' triggers fires, a child control posts back, or Update is called.
        panel.UpdateMode = UpdatePanelUpdateMode.Conditional
        ' The trigger list is filled straight into panel.Triggers here, so it is in place before
        ' the panel is returned and added to the form.
        __BuildControl__control18(panel.Triggers)
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim pageForm As New HtmlForm()
        form1 = pageForm
        pageForm.ID = "form1"
        Dim scriptManagerCtrl As ScriptManager
        Dim progressCtrl As UpdateProgress
        Dim topbarDiv, toolsDiv, treatmentPacsDiv As HtmlGenericControl
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = pageForm
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ' The ScriptManager is added before the UpdateProgress and UpdatePanel, since those
        ' controls need a ScriptManager present on the page.
        scriptManagerCtrl = __BuildControlScriptManager1()
        parser.AddParsedSubObject(scriptManagerCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        progressCtrl = __BuildControlupdateProgress1()
        parser.AddParsedSubObject(progressCtrl)
        ' 45550 + 1394 = 46944, the end of the last resource block in this file.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45550, 1394, True))
        topbarDiv = __BuildControltopbar()
        parser.AddParsedSubObject(topbarDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div style=""margin-top: 35px;"">" & vbCrLf & "            </div>" & vbCrLf & "            <div id=""PGBorder"" style=""margin-top: 35px;"">" & vbCrLf & "                "))
        toolsDiv = __BuildControldivTools()
        parser.AddParsedSubObject(toolsDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        treatmentPacsDiv = __BuildControldivTreatmentPacs()
        parser.AddParsedSubObject(treatmentPacsDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "        "))
        panel = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End Dashboard -->" & vbCrLf & "    "))
        Return pageForm
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As emr_dentalorderingsummary_aspx)
        ' InitializeCulture runs before any control is created, so the culture is in place before
        ' anything is built.
        InitializeCulture()
        Dim pageHead As HtmlHead
        Dim pageForm As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        ' The doctype and the opening html tag are plain literals, and the matching closing html
        ' tag is added last in this method, so nothing may be added after it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        pageHead = __BuildControl__control2()
        parser.AddParsedSubObject(pageHead)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        pageForm = __BuildControlform1()
        parser.AddParsedSubObject(pageForm)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' This must run before __BuildControlTree, because every CreateResourceBasedLiteralControl
        ' call reads its offset and length from the resource pointer set here.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ' Called last, after the tree is built, so request validation applies when Form,
        ' QueryString and Cookies values are read later in the request.
        Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A fixed value, so every instance of this page type returns the same number.
        Return 202167102
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Only forwards to the base class, so request handling is unchanged from it.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
''' <summary>
''' Holds a single factory method and has a private constructor, so it is never instantiated.
''' </summary>
Friend Class FastObjectFactory_app_web_dentalorderingsummary_aspx_24f97c27

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns a new page object on every call, typed as Object, so callers must cast it to use it
    ''' as a page.
    ''' </summary>
    Public Shared Function Create_ASP_emr_dentalorderingsummary_aspx() As Object
        Return New Global.ASP.emr_dentalorderingsummary_aspx()
    End Function
End Class
End Namespace
