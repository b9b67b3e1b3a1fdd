' Builds the fixed control tree of the dental ordering summary page. It creates a head with a meta
' tag, a title and stylesheet links, a script manager and a progress panel, a top bar of caption
' spans and hidden inputs, a print tool, a hidden print area, and a set of empty image and label
' controls. Each builder method creates one control, stores it in the page field of the same name
' so page code can reach it, sets its ID and attributes, and returns it. Parent builders call
' child builders in the order the children must render, and put static markup between them either
' as literal controls or as slices of a shared string resource that the constructor loads once per
' application domain.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    Partial Public Class emr_dentalorderingsummary_aspx
        Inherits Global.EMR_DentalOrderingSummary

        ''' <summary>
        ''' Shared across every instance of the page class, so the resource read and dependency
        ''' setup in the constructor run only while this is False; later instances reuse the shared
        ''' results.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Sets the virtual path on every instance. On the first successful construction it also
        ''' loads the page's string resource and builds the dependency list from the markup and
        ''' code-behind paths.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/EMR/DentalOrderingSummary.aspx"
            If Not __initialized Then
                ' The resource loaded here is the text that CreateResourceBasedLiteralControl
                ' slices by offset and length in the head and top-bar builders, so it must be in
                ' place before either builder runs.
                __stringResource = Me.ReadStringResource()
                ' New String(1) gives an upper bound of 1, so the array has exactly two slots, one
                ' for each path assigned below.
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/EMR/DentalOrderingSummary.aspx"
                dependencies(1) = "~/EMR/DentalOrderingSummary.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                ' Set only after the resource read and the dependency call both return. If either
                ' throws, the flag stays False and the next instance tries again.
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False turns off name-based wiring of page events, so a handler such as a load
        ''' handler runs only if it is attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Builds the content-type meta element, written through IAttributeAccessor as a raw
        ''' attribute. It renders roughly as a meta tag with http-equiv Content-Type and content
        ''' text/html; charset=utf-8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlMeta
            Dim ctrl As New HtmlMeta()
            CType(ctrl, IAttributeAccessor).SetAttribute("http-equiv", "Content-Type")
            ctrl.Content = "text/html; charset=utf-8"
            Return ctrl
        End Function

        ''' <summary>
        ''' The title text is a fixed literal child, so it cannot change per request unless page
        ''' code replaces it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Dental Ordering Summary"))
            Return ctrl
        End Function

        ''' <summary>
        ''' The href is relative to the page URL. The page sits at ~/EMR/DentalOrderingSummary.aspx,
        ''' so ../css/EMRStyle.css resolves to the css folder at the application root.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "../css/EMRStyle.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        ''' <summary>
        ''' Second stylesheet, added after EMRStyle.css in the head. Where both files set the same
        ''' rule, this one wins.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "../css/EMRPatientRecord.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        ''' <summary>
        ''' jQuery UI theme stylesheet, added last of the three links so its rules come after both
        ''' application stylesheets.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return ctrl
        End Function

        ''' <summary>
        ''' Assembles the head in render order: meta, title, three stylesheet links, then a block of
        ''' static markup from the string resource.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Dim meta As HtmlMeta = __BuildControl__control3()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(meta)
            Dim title As HtmlTitle = __BuildControl__control4()
            parser.AddParsedSubObject(title)
            Dim styleLink As HtmlLink = __BuildControl__control5()
            parser.AddParsedSubObject(styleLink)
            Dim recordLink As HtmlLink = __BuildControl__control6()
            parser.AddParsedSubObject(recordLink)
            Dim jqueryLink As HtmlLink = __BuildControl__control7()
            parser.AddParsedSubObject(jqueryLink)
            ' Takes characters 0 to 11978 of the string resource (offset 0, length 11979). The top
            ' bar takes the next slice at offset 11979 with length 924, so together they cover
            ' characters 0 through 12902 with no gap or overlap. The True flag marks the slice as
            ' ASCII-only text.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 11979, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' The script manager is stored in its field before the ID is set. Any UpdateProgress or
        ''' partial-rendering control on the page needs it in the tree.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As ScriptManager
            Dim ctrl As New ScriptManager()
            ScriptManager1 = ctrl
            ctrl.ID = "ScriptManager1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Template body for the progress panel. The compiled template builder calls it each time
        ''' the template is instantiated into a container, and it adds only a static
        ''' Working...Please Wait... div to that container.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""divLoadStatus"" style=""top: 40px"">" & vbCrLf & "                    Working...Please Wait..." & vbCrLf & "                </div>" & vbCrLf & "            "))
        End Sub

        ''' <summary>
        ''' The progress template is a delegate to __BuildControl__control8 rather than prebuilt
        ''' controls, so each instantiation gets a fresh copy of the status div.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlupdateProgress1() As UpdateProgress
            Dim ctrl As New UpdateProgress()
            updateProgress1 = ctrl
            ctrl.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control8))
            ctrl.ID = "updateProgress1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Value span for the date. It starts empty, and its Date : caption comes from the literal
        ''' text placed before it in the top bar, not from this span.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlspnDate() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            spnDate = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 5px; color: rgb(248, 248, 6);")
            ctrl.ID = "spnDate"
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption span with the fixed text Doctor :. Unlike the value spans, it has no inline
        ''' colour, and it is immediately followed by spnDoctor.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlspnDocCaption() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            spnDocCaption = ctrl
            ctrl.ID = "spnDocCaption"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Doctor :"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Value span for the doctor, with the same padding and yellow colour as spnDate and no
        ''' initial content.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlspnDoctor() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            spnDoctor = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 5px; color: rgb(248, 248, 6);")
            ctrl.ID = "spnDoctor"
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption span for the hospital or clinic. It adds a 12px font size that the doctor and
        ''' date captions do not have.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSpnHospitalHead() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            SpnHospitalHead = ctrl
            ctrl.ID = "SpnHospitalHead"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-size: 12px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Hospital/Clinic:"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Value span paired with SpnHospitalHead. It combines the yellow value style with the same
        ''' 12px size as its caption.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSpnHospital() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            SpnHospital = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 5px; color: rgb(248, 248, 6); font-size: 12px;")
            ctrl.ID = "SpnHospital"
            Return ctrl
        End Function

        ''' <summary>
        ''' Container for visit dates. overflow-y: scroll shows a vertical scrollbar even when the
        ''' content fits, and the container starts with only whitespace inside.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControldivViewVisitDates() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            divViewVisitDates = ctrl
            ctrl.ID = "divViewVisitDates"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow-y: scroll;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Server-side hidden input. Its Value posts back with the form and can be read or set from
        ''' page code; it is paired with hidTreatmentTDate.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidTreatmentFDate() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hidTreatmentFDate = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidTreatmentFDate"
            Return ctrl
        End Function

        ''' <summary>
        ''' Second half of the from/to pair with hidTreatmentFDate. Like the other hidden inputs, it
        ''' is placed inside the top bar after the visit-dates container.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidTreatmentTDate() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hidTreatmentTDate = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidTreatmentTDate"
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input kept in the top bar so its value travels with each postback alongside the
        ''' other hidden fields.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidOpnKey() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hidOpnKey = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidOpnKey"
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input with the same round-trip behaviour, built and added right after hidOpnKey.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidVisitSlNo() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hidVisitSlNo = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidVisitSlNo"
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input whose field name is all lower case (hidmhcode). Page code must use that
        ''' exact name and ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidmhcode() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hidmhcode = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidmhcode"
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input added after hidmhcode and before hdnPrintRights in the top bar.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidDoCode() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hidDoCode = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidDoCode"
            Return ctrl
        End Function

        ''' <summary>
        ''' Uses the hdn prefix rather than hid. Lookups by ID must use hdnPrintRights exactly.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnPrintRights() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnPrintRights = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnPrintRights"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the top bar. The order of AddParsedSubObject calls is the render order: the date
        ''' caption and span, the doctor pair, the hospital pair, a resource slice, the visit-dates
        ''' container, then seven hidden inputs separated by whitespace literals.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltopbar() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            topbar = ctrl
            ctrl.ID = "topbar"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "LeftRedBox LGShadow")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -9px;")
            Dim parser As IParserAccessor = ctrl
            ' Opens a left-floated div holding the Date : caption. The date span added next
            ' follows that caption directly in the markup.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left;"">" & vbCrLf & "                    <span>Date :</span>"))
            Dim dateSpan As HtmlGenericControl = __BuildControlspnDate()
            parser.AddParsedSubObject(dateSpan)
            parser.AddParsedSubObject(New LiteralControl(" "))
            Dim docCaptionSpan As HtmlGenericControl = __BuildControlspnDocCaption()
            parser.AddParsedSubObject(docCaptionSpan)
            Dim doctorSpan As HtmlGenericControl = __BuildControlspnDoctor()
            parser.AddParsedSubObject(doctorSpan)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim hospitalHeadSpan As HtmlGenericControl = __BuildControlSpnHospitalHead()
            parser.AddParsedSubObject(hospitalHeadSpan)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim hospitalSpan As HtmlGenericControl = __BuildControlSpnHospital()
            parser.AddParsedSubObject(hospitalSpan)
            ' Static markup from the string resource, starting at offset 11979 where the head
            ' slice ends and running 924 characters. It sits between the hospital span and the
            ' visit-dates container.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11979, 924, True))
            Dim visitDatesDiv As HtmlGenericControl = __BuildControldivViewVisitDates()
            parser.AddParsedSubObject(visitDatesDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim treatmentFromDate As HtmlInputHidden = __BuildControlhidTreatmentFDate()
            parser.AddParsedSubObject(treatmentFromDate)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim treatmentToDate As HtmlInputHidden = __BuildControlhidTreatmentTDate()
            parser.AddParsedSubObject(treatmentToDate)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim opnKey As HtmlInputHidden = __BuildControlhidOpnKey()
            parser.AddParsedSubObject(opnKey)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim visitSlNo As HtmlInputHidden = __BuildControlhidVisitSlNo()
            parser.AddParsedSubObject(visitSlNo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim mhCode As HtmlInputHidden = __BuildControlhidmhcode()
            parser.AddParsedSubObject(mhCode)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim doCode As HtmlInputHidden = __BuildControlhidDoCode()
            parser.AddParsedSubObject(doCode)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim printRights As HtmlInputHidden = __BuildControlhdnPrintRights()
            parser.AddParsedSubObject(printRights)
            ' Trailing whitespace only; the top bar has no closing static markup after the last
            ' hidden input.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Print tool pinned to the right edge with position: fixed and pulled up by a negative top
        ''' margin. The print image is plain literal markup with client id imgPrint, not a server
        ''' control, so page code cannot address it, only client script by id.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControldivTools() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            divTools = ctrl
            ctrl.ID = "divTools"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; right: 10px; margin-top: -48px; padding: 2px; color: black; position: fixed;")
            Dim parser As IParserAccessor = ctrl
            ' The icon and the word Print are one literal string, so changing the label or icon
            ' means editing this text.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <img src=""../Img/Print.png"" alt=""Print"" title=""Print Report"" style=""border: none;""" & vbCrLf & "                        id=""imgPrint"" />Print" & vbCrLf & "                "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Right-floated container that starts with only whitespace. Anything shown in it must be
        ''' added as children or content by other code.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControldivTreatmentPacs() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            divTreatmentPacs = ctrl
            ctrl.ID = "divTreatmentPacs"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Refresh button rendered as type button, which does not submit the form when clicked. It
        ''' is hidden with display: none, and TemplateControl is set to this page so any server
        ''' events bind against it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtShow() As HtmlInputButton
            Dim ctrl As New HtmlInputButton()
            btShow = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btShow"
            ctrl.Value = "Refresh"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 20px; display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Print area that is hidden with display: none when the page renders. Its TemplateControl
        ''' is set to this page like btShow.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPrintAreaDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            PrintAreaDiv = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "PrintAreaDiv"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' pre-wrap keeps line breaks and runs of spaces in inserted text, while break-word lets
        ''' long unbroken words wrap inside the 10px padding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControldivExmEntryContent() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            divExmEntryContent = ctrl
            ctrl.ID = "divExmEntryContent"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "white-space:pre-wrap; word-wrap:break-word; padding:10px")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Image that fills its container and has an empty src and data-url, so it shows no picture
        ''' until one of them is given a value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlimgUpperBuccalRgtExam() As HtmlImage
            Dim ctrl As New HtmlImage()
            imgUpperBuccalRgtExam = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 100%; width: 100%; z-index: 24;")
            ctrl.ID = "imgUpperBuccalRgtExam"
            ctrl.Src = ""
            CType(ctrl, IAttributeAccessor).SetAttribute("data-url", "")
            Return ctrl
        End Function

        ''' <summary>
        ''' First of sixteen empty label builders for the UBRPoc series, in the order R8 down to R1
        ''' and then L1 up to L8. Each stores its label in the matching field and sets only the ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocR8Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocR8Exam = ctrl
            ctrl.ID = "UBRPocR8Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocR7Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocR7Exam = ctrl
            ctrl.ID = "UBRPocR7Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocR6Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocR6Exam = ctrl
            ctrl.ID = "UBRPocR6Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocR5Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocR5Exam = ctrl
            ctrl.ID = "UBRPocR5Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocR4Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocR4Exam = ctrl
            ctrl.ID = "UBRPocR4Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocR3Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocR3Exam = ctrl
            ctrl.ID = "UBRPocR3Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocR2Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocR2Exam = ctrl
            ctrl.ID = "UBRPocR2Exam"
            Return ctrl
        End Function

        ''' <summary>
        ''' Last of the right-hand UBRPoc labels. The left-hand series starts with L1 in the next
        ''' builder.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocR1Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocR1Exam = ctrl
            ctrl.ID = "UBRPocR1Exam"
            Return ctrl
        End Function

        ''' <summary>
        ''' Left-hand UBRPoc labels run from L1 up to L8, the reverse order of the right-hand ones.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocL1Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocL1Exam = ctrl
            ctrl.ID = "UBRPocL1Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocL2Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocL2Exam = ctrl
            ctrl.ID = "UBRPocL2Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocL3Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocL3Exam = ctrl
            ctrl.ID = "UBRPocL3Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocL4Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocL4Exam = ctrl
            ctrl.ID = "UBRPocL4Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocL5Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocL5Exam = ctrl
            ctrl.ID = "UBRPocL5Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocL6Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocL6Exam = ctrl
            ctrl.ID = "UBRPocL6Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocL7Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocL7Exam = ctrl
            ctrl.ID = "UBRPocL7Exam"
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the sixteen UBRPoc labels. The UBRRec series that follows uses the same label
        ''' pattern.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRPocL8Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRPocL8Exam = ctrl
            ctrl.ID = "UBRPocL8Exam"
            Return ctrl
        End Function

        ''' <summary>
        ''' UBRRec labels start at R8 and count down, the same order as the right-hand UBRPoc
        ''' labels.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRRecR8Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRRecR8Exam = ctrl
            ctrl.ID = "UBRRecR8Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRRecR7Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRRecR7Exam = ctrl
            ctrl.ID = "UBRRecR7Exam"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRRecR6Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRRecR6Exam = ctrl
            ctrl.ID = "UBRRecR6Exam"
            Return ctrl
        End Function

        ''' <summary>
        ''' UBRRecR5Exam is the lowest-numbered UBRRec label built in this class; like the others,
        ''' it is an empty label with only its ID set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUBRRecR5Exam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("label")
            UBRRecR5Exam = ctrl
            ctrl.ID = "UBRRecR5Exam"
            Return ctrl
        End Function

    End Class

End Namespace
