Namespace ASP
Partial Public Class emr_dentalorderingsummary_aspx
    Inherits Global.EMR_DentalOrderingSummary

    ''' <summary>
    ''' Builds the label for UPRMobL6Exam. It creates an empty label element, stores it in the page
    ''' field of the same name and gives it a matching server ID. The div builder calls it in the
    ''' Mob row, between the L5 and L7 cells. The label gets no text or attributes here, so whatever
    ''' it shows must be written through the field after construction. The DebuggerNonUserCode
    ''' attribute makes the debugger treat the body as non-user code, so Just My Code stepping
    ''' passes over it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUPRMobL6Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' ctrl is the only reference the method holds. The same instance becomes both the page
        ' field's value and the return value, so the caller and any page code share one object.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' The string passed to HtmlGenericControl is the tag name it renders, so this becomes a
        ' label element with no for attribute. Changing the string changes the emitted tag, while
        ' the field type stays HtmlGenericControl.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        ' Storing the instance in the page field lets code in the base class or the page read and
        ' write this label later. Calling the builder a second time would point the field at a
        ' fresh label that is not the one appended to the div.
        Me.UPRMobL6Exam = ctrl

        ' The ID matches the field name. It is the key FindControl uses and the basis of the id
        ' attribute rendered to the browser, so client script or styles that target this label
        ' depend on it staying the same.
        ctrl.ID = "UPRMobL6Exam"

        ' In Visual Basic, assigning to the function name sets the return value. Nothing runs
        ' after it, so the caller receives exactly the label held in the field.
        __BuildControlUPRMobL6Exam = ctrl

    End Function


    ''' <summary>
    ''' Same three steps for UPRMobL7Exam: a childless label element, kept in its page field and
    ''' given the matching ID. The div builder uses it as the second-to-last cell of the Mob row,
    ''' after L6 and before L8.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUPRMobL7Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        ' Without this assignment the label would still render, but the UPRMobL7Exam field would
        ' stay unset and page code writing to it would not reach the rendered element.
        Me.UPRMobL7Exam = ctrl

        ctrl.ID = "UPRMobL7Exam"

        __BuildControlUPRMobL7Exam = ctrl

    End Function


    ''' <summary>
    ''' Builds the UPRMobL8Exam label in the same way. In the div builder it is the final label of
    ''' the whole chart, and the literal appended right after it closes its cell along with the row,
    ''' the table and the inner div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUPRMobL8Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.UPRMobL8Exam = ctrl

        ' The ID text must match the field name so that lookups by ID and access through the field
        ' land on the same control.
        ctrl.ID = "UPRMobL8Exam"

        __BuildControlUPRMobL8Exam = ctrl

    End Function


    ''' <summary>
    ''' Builds the divUpperpalatalRgtExam panel as a div and fills it by appending children in a
    ''' fixed order. First come an opening literal, the image from
    ''' __BuildControlimgUpperpalatalRgtExam and a resource-based literal. Then come three runs of
    ''' sixteen labels: UPRPoc, UPRRec and UPRMob. Each run goes R8 down to R1, then a resource
    ''' slice, then L1 up to L8, with a separator literal between neighbours so each label sits in
    ''' its own table cell. A resource slice joins consecutive runs, and a final literal closes the
    ''' markup. Append order is render order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControldivUpperpalatalRgtExam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Typed as HtmlGenericControl so ID and attributes can be set directly; the parser
        ' variable gives the same object a second view.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' IParserAccessor exposes AddParsedSubObject, which is used below to append every literal
        ' and label to the div in sequence.
        Dim parser As Global.System.Web.UI.IParserAccessor

        ' The "div" tag name makes this a block container; the field type stays HtmlGenericControl
        ' whatever tag is chosen.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' parser and ctrl refer to the same div, so each AddParsedSubObject call below adds a
        ' child to this panel.
        parser = ctrl

        ' Publishes the div through its page field before any children are added. The children
        ' then go into that same instance, so the field ends up pointing at the filled panel.
        Me.divUpperpalatalRgtExam = ctrl

        ' This ID is the server ID of the panel; lookups with FindControl and the rendered id
        ' attribute both derive from it.
        ctrl.ID = "divUpperpalatalRgtExam"

        ' Setting the style through IAttributeAccessor writes the text verbatim into the style
        ' attribute. With width 49.5% and float left, the panel takes just under half of its
        ' container's width and sits at the left edge, with following inline content flowing
        ' beside it.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 49.5%; float: left;")
        ' The first literal renders a carriage return and line feed (ChrW 13 and 10) plus
        ' indentation, then opens an inner div with a 15px top margin and full width. That inner
        ' div is not closed here; its closing tag sits in the literal appended after the last
        ' label, so the two literals must be edited together.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <div style=""margin-top: 15px; width: 1" & _
                "00%; background-position-x: center; background-repeat: no-repeat;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Dim __ctrlimgUpperpalatalRgtExam As Global.System.Web.UI.HtmlControls.HtmlImage

        ' The image is built and appended before any label, so it renders first inside the inner
        ' div; its builder also stores it in its own page field.
        __ctrlimgUpperpalatalRgtExam = Me.__BuildControlimgUpperpalatalRgtExam

        parser.AddParsedSubObject(__ctrlimgUpperpalatalRgtExam)

        ' CreateResourceBasedLiteralControl takes an offset, a size and an ASCII-only flag, and
        ' renders that slice of the page's stored markup. This slice starts at 18949 and is 2121
        ' long, ending at 21070, which is exactly where the slice after UPRPocR1Exam begins. All
        ' six slices in this method chain end-to-start this way, so changing one size shifts every
        ' later offset.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18949, 2121, True))

        ' The Poc run starts with R8. On the R side the calls count down R8, R7 and so on to R1,
        ' so the first cell of the row holds R8.
        Dim __ctrlUPRPocR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Each label builder both sets its page field and returns the control, so this local is
        ' used only for the single append that follows.
        __ctrlUPRPocR8Exam = Me.__BuildControlUPRPocR8Exam

        ' Appending immediately after the preceding literal places the label inside the cell that
        ' literal left open.
        parser.AddParsedSubObject(__ctrlUPRPocR8Exam)

        ' This separator renders a line break, the closing td of the cell holding the previous
        ' label, and an opening td for the next one. Seven identical separators sit between R8 and
        ' R1 and seven between L1 and L8, so each of the sixteen labels in a run gets its own
        ' cell.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' R7 is the second R cell of the Poc row; moving this call relative to its neighbours
        ' swaps which cell the label renders in.
        __ctrlUPRPocR7Exam = Me.__BuildControlUPRPocR7Exam

        parser.AddParsedSubObject(__ctrlUPRPocR7Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocR6Exam = Me.__BuildControlUPRPocR6Exam

        parser.AddParsedSubObject(__ctrlUPRPocR6Exam)

        ' Same separator text as the others in the run; all of them must stay identical for the
        ' cells to line up under shared headings or borders defined in the surrounding markup.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocR5Exam = Me.__BuildControlUPRPocR5Exam

        parser.AddParsedSubObject(__ctrlUPRPocR5Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocR4Exam = Me.__BuildControlUPRPocR4Exam

        parser.AddParsedSubObject(__ctrlUPRPocR4Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocR3Exam = Me.__BuildControlUPRPocR3Exam

        parser.AddParsedSubObject(__ctrlUPRPocR3Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocR2Exam = Me.__BuildControlUPRPocR2Exam

        parser.AddParsedSubObject(__ctrlUPRPocR2Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        ' R1 is the last label on the R side. No separator follows it, because the resource slice
        ' appended next supplies the markup between R1 and L1.
        Dim __ctrlUPRPocR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocR1Exam = Me.__BuildControlUPRPocR1Exam

        parser.AddParsedSubObject(__ctrlUPRPocR1Exam)

        ' Middle slice of the Poc run: offset 21070 plus size 265 ends at 21335, where the next
        ' slice starts. The size 265 recurs at offsets 21712 and 22354, between R1 and L1 of the
        ' Rec and Mob runs, so the markup separating the two halves of every run has the same
        ' length.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21070, 265, True))

        ' The L side starts at L1 and counts up to L8, mirroring the descending R side. The order
        ' of these calls is the left-to-right order of cells in the rendered row.
        Dim __ctrlUPRPocL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocL1Exam = Me.__BuildControlUPRPocL1Exam

        parser.AddParsedSubObject(__ctrlUPRPocL1Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocL2Exam = Me.__BuildControlUPRPocL2Exam

        parser.AddParsedSubObject(__ctrlUPRPocL2Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocL3Exam = Me.__BuildControlUPRPocL3Exam

        parser.AddParsedSubObject(__ctrlUPRPocL3Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocL4Exam = Me.__BuildControlUPRPocL4Exam

        parser.AddParsedSubObject(__ctrlUPRPocL4Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocL5Exam = Me.__BuildControlUPRPocL5Exam

        parser.AddParsedSubObject(__ctrlUPRPocL5Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocL6Exam = Me.__BuildControlUPRPocL6Exam

        parser.AddParsedSubObject(__ctrlUPRPocL6Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRPocL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocL7Exam = Me.__BuildControlUPRPocL7Exam

        parser.AddParsedSubObject(__ctrlUPRPocL7Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        ' L8 ends the Poc run; like R1, it is followed by a resource slice rather than a
        ' separator.
        Dim __ctrlUPRPocL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRPocL8Exam = Me.__BuildControlUPRPocL8Exam

        parser.AddParsedSubObject(__ctrlUPRPocL8Exam)

        ' Slice from 21335 with size 377, ending at 21712, where the Rec run's middle slice
        ' starts. Size 377 appears again at 21977 between the Rec and Mob runs, so the markup
        ' joining runs has the same length both times.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21335, 377, True))

        ' The Rec run repeats the Poc layout exactly: eight R labels descending, a 265-long slice,
        ' then eight L labels ascending.
        Dim __ctrlUPRRecR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecR8Exam = Me.__BuildControlUPRRecR8Exam

        parser.AddParsedSubObject(__ctrlUPRRecR8Exam)

        ' Separator closing the R8 cell of the Rec row and opening the R7 cell.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecR7Exam = Me.__BuildControlUPRRecR7Exam

        parser.AddParsedSubObject(__ctrlUPRRecR7Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecR6Exam = Me.__BuildControlUPRRecR6Exam

        parser.AddParsedSubObject(__ctrlUPRRecR6Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecR5Exam = Me.__BuildControlUPRRecR5Exam

        parser.AddParsedSubObject(__ctrlUPRRecR5Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecR4Exam = Me.__BuildControlUPRRecR4Exam

        parser.AddParsedSubObject(__ctrlUPRRecR4Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecR3Exam = Me.__BuildControlUPRRecR3Exam

        parser.AddParsedSubObject(__ctrlUPRRecR3Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecR2Exam = Me.__BuildControlUPRRecR2Exam

        parser.AddParsedSubObject(__ctrlUPRRecR2Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        ' Rec R1 is followed directly by the middle slice, not a separator.
        Dim __ctrlUPRRecR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecR1Exam = Me.__BuildControlUPRRecR1Exam

        parser.AddParsedSubObject(__ctrlUPRRecR1Exam)

        ' Middle slice of the Rec run: 21712 plus 265 gives 21977, the start of the slice that
        ' joins the Rec and Mob runs.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21712, 265, True))

        ' Rec L1 opens the ascending half of the Rec row.
        Dim __ctrlUPRRecL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecL1Exam = Me.__BuildControlUPRRecL1Exam

        parser.AddParsedSubObject(__ctrlUPRRecL1Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecL2Exam = Me.__BuildControlUPRRecL2Exam

        parser.AddParsedSubObject(__ctrlUPRRecL2Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecL3Exam = Me.__BuildControlUPRRecL3Exam

        parser.AddParsedSubObject(__ctrlUPRRecL3Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecL4Exam = Me.__BuildControlUPRRecL4Exam

        parser.AddParsedSubObject(__ctrlUPRRecL4Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecL5Exam = Me.__BuildControlUPRRecL5Exam

        parser.AddParsedSubObject(__ctrlUPRRecL5Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecL6Exam = Me.__BuildControlUPRRecL6Exam

        parser.AddParsedSubObject(__ctrlUPRRecL6Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRRecL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecL7Exam = Me.__BuildControlUPRRecL7Exam

        parser.AddParsedSubObject(__ctrlUPRRecL7Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        ' Rec L8 closes the Rec run; the slice after it leads into the Mob run.
        Dim __ctrlUPRRecL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRRecL8Exam = Me.__BuildControlUPRRecL8Exam

        parser.AddParsedSubObject(__ctrlUPRRecL8Exam)

        ' Slice from 21977 with size 377, ending at 22354, where the Mob run's middle slice
        ' begins.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21977, 377, True))

        ' The Mob run is the third and last, again R8 down to R1, a slice, then L1 up to L8.
        Dim __ctrlUPRMobR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobR8Exam = Me.__BuildControlUPRMobR8Exam

        parser.AddParsedSubObject(__ctrlUPRMobR8Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobR7Exam = Me.__BuildControlUPRMobR7Exam

        parser.AddParsedSubObject(__ctrlUPRMobR7Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobR6Exam = Me.__BuildControlUPRMobR6Exam

        parser.AddParsedSubObject(__ctrlUPRMobR6Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobR5Exam = Me.__BuildControlUPRMobR5Exam

        parser.AddParsedSubObject(__ctrlUPRMobR5Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobR4Exam = Me.__BuildControlUPRMobR4Exam

        parser.AddParsedSubObject(__ctrlUPRMobR4Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobR3Exam = Me.__BuildControlUPRMobR3Exam

        parser.AddParsedSubObject(__ctrlUPRMobR3Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobR2Exam = Me.__BuildControlUPRMobR2Exam

        parser.AddParsedSubObject(__ctrlUPRMobR2Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        ' Mob R1, the last R-side label in the chart.
        Dim __ctrlUPRMobR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobR1Exam = Me.__BuildControlUPRMobR1Exam

        parser.AddParsedSubObject(__ctrlUPRMobR1Exam)

        ' Last resource slice: 22354 plus 265 ends at 22619. Nothing in this method reads past
        ' that point, because after Mob L8 an ordinary literal closes the markup instead of a
        ' slice.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22354, 265, True))

        ' Mob L1 starts the final ascending half.
        Dim __ctrlUPRMobL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobL1Exam = Me.__BuildControlUPRMobL1Exam

        parser.AddParsedSubObject(__ctrlUPRMobL1Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobL2Exam = Me.__BuildControlUPRMobL2Exam

        parser.AddParsedSubObject(__ctrlUPRMobL2Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobL3Exam = Me.__BuildControlUPRMobL3Exam

        parser.AddParsedSubObject(__ctrlUPRMobL3Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobL4Exam = Me.__BuildControlUPRMobL4Exam

        parser.AddParsedSubObject(__ctrlUPRMobL4Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrlUPRMobL5Exam = Me.__BuildControlUPRMobL5Exam

        parser.AddParsedSubObject(__ctrlUPRMobL5Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Uses the builder that creates UPRMobL6Exam; its cell sits between L5 and L7.
        __ctrlUPRMobL6Exam = Me.__BuildControlUPRMobL6Exam

        parser.AddParsedSubObject(__ctrlUPRMobL6Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Uses the UPRMobL7Exam builder for the second-to-last cell.
        __ctrlUPRMobL7Exam = Me.__BuildControlUPRMobL7Exam

        parser.AddParsedSubObject(__ctrlUPRMobL7Exam)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                      <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrlUPRMobL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Uses the UPRMobL8Exam builder; this is the last label appended to the panel.
        __ctrlUPRMobL8Exam = Me.__BuildControlUPRMobL8Exam

        parser.AddParsedSubObject(__ctrlUPRMobL8Exam)

        ' Final literal: it closes L8's cell, then the tr, the table and the inner div opened by
        ' the first literal, with line breaks and indentation between them. A new cell after L8
        ' would need a separator inserted before this literal, otherwise its label would render
        ' outside the table.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                "                                  </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 " & _
                "           </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _
                "                  "))

        ' The caller receives the div with the image, the 48 labels and all literals as children,
        ' in append order.
        __BuildControldivUpperpalatalRgtExam = ctrl

    End Function


    ''' <summary>
    ''' Builds imgUpperLingualRgtExam as an HtmlImage and stores it in the page field of that name.
    ''' The inline style makes it fill the full height and width of its container, with a z-index of
    ''' 24 set on it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlimgUpperLingualRgtExam() As Global.System.Web.UI.HtmlControls.HtmlImage

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlImage

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage

        Me.imgUpperLingualRgtExam = ctrl

        ' Setting the style before the ID has no effect on the result, because both only record
        ' values on the control until it renders.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 100%; width: 100%; z-index: 24;")
        ctrl.ID = "imgUpperLingualRgtExam"
        ctrl.Src = ""

        ' Returns the same HtmlImage that the field now references.
        __BuildControlimgUpperLingualRgtExam = ctrl

    End Function


    ''' <summary>
    ''' Builds the LLRPocR8Exam label with the same steps as the UPR label builders: create a label
    ''' element, keep it in the LLRPocR8Exam field, and set the ID to the same text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR8Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        ' The field is the handle that other page code uses to fill this label; the element itself
        ' starts with no content.
        Me.LLRPocR8Exam = ctrl

        ' Keeping the ID identical to the field name means a lookup by ID and the field reference
        ' reach the same control.
        ctrl.ID = "LLRPocR8Exam"

        __BuildControlLLRPocR8Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocR7Exam label builder. The LLRPoc builders are declared R8 down to R1 and then L1 up to
    ''' L8, the same sequence in which the UPR labels are appended in the div builder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR7Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocR7Exam = ctrl

        ctrl.ID = "LLRPocR7Exam"

        __BuildControlLLRPocR7Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocR6Exam label: an empty label element published through its field, with a matching ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR6Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocR6Exam = ctrl

        ctrl.ID = "LLRPocR6Exam"

        __BuildControlLLRPocR6Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocR5Exam label builder; like its neighbours it adds no attributes or children, so the
    ''' rendered element is empty until page code sets its content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR5Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocR5Exam = ctrl

        ctrl.ID = "LLRPocR5Exam"

        __BuildControlLLRPocR5Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocR4Exam label: it creates the element, assigns the field, sets the ID and returns the
    ''' same instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR4Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocR4Exam = ctrl

        ctrl.ID = "LLRPocR4Exam"

        __BuildControlLLRPocR4Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocR3Exam label builder; calling it again would replace the field with a new, unparented
    ''' label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR3Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocR3Exam = ctrl

        ctrl.ID = "LLRPocR3Exam"

        __BuildControlLLRPocR3Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocR2Exam label: the tag name "label" decides the rendered element, and the ID decides
    ''' its id attribute.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR2Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocR2Exam = ctrl

        ctrl.ID = "LLRPocR2Exam"

        __BuildControlLLRPocR2Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocR1Exam label, the last of the R-side LLRPoc builders before the L side starts at L1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR1Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocR1Exam = ctrl

        ctrl.ID = "LLRPocR1Exam"

        __BuildControlLLRPocR1Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocL1Exam label builder, first of the ascending L-side LLRPoc labels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL1Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocL1Exam = ctrl

        ctrl.ID = "LLRPocL1Exam"

        __BuildControlLLRPocL1Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocL2Exam label: the same construct, assign, identify and return sequence as the others.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL2Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocL2Exam = ctrl

        ctrl.ID = "LLRPocL2Exam"

        __BuildControlLLRPocL2Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocL3Exam label builder; the returned control is the one stored in the field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL3Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocL3Exam = ctrl

        ctrl.ID = "LLRPocL3Exam"

        __BuildControlLLRPocL3Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocL4Exam label: an empty label element with its ID equal to the field name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL4Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocL4Exam = ctrl

        ctrl.ID = "LLRPocL4Exam"

        __BuildControlLLRPocL4Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocL5Exam label builder; like the others it gives the label no style, so its look comes
    ''' from surrounding markup or page styles.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL5Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocL5Exam = ctrl

        ctrl.ID = "LLRPocL5Exam"

        __BuildControlLLRPocL5Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocL6Exam label: it publishes the element through its field before returning it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL6Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocL6Exam = ctrl

        ctrl.ID = "LLRPocL6Exam"

        __BuildControlLLRPocL6Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocL7Exam label builder, with the same shape as its neighbours.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL7Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocL7Exam = ctrl

        ctrl.ID = "LLRPocL7Exam"

        __BuildControlLLRPocL7Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRPocL8Exam label, the last of the sixteen LLRPoc builders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL8Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRPocL8Exam = ctrl

        ctrl.ID = "LLRPocL8Exam"

        __BuildControlLLRPocL8Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecR8Exam label builder; the LLRRec set starts here and follows the same R8-to-R1,
    ''' L1-to-L8 declaration order as LLRPoc.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR8Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecR8Exam = ctrl

        ctrl.ID = "LLRRecR8Exam"

        __BuildControlLLRRecR8Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecR7Exam label: creates the element, stores it in the field and sets the matching ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR7Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecR7Exam = ctrl

        ctrl.ID = "LLRRecR7Exam"

        __BuildControlLLRRecR7Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecR6Exam label builder; the ID text must keep matching the field for lookups by ID to
    ''' find this control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR6Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecR6Exam = ctrl

        ctrl.ID = "LLRRecR6Exam"

        __BuildControlLLRRecR6Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecR5Exam label: an empty label element returned to the caller and kept in its field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR5Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecR5Exam = ctrl

        ctrl.ID = "LLRRecR5Exam"

        __BuildControlLLRRecR5Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecR4Exam label builder; the field and the return value are the same instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR4Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecR4Exam = ctrl

        ctrl.ID = "LLRRecR4Exam"

        __BuildControlLLRRecR4Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecR3Exam label: the same three steps, with no attributes or children.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR3Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecR3Exam = ctrl

        ctrl.ID = "LLRRecR3Exam"

        __BuildControlLLRRecR3Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecR2Exam label builder; content is left for page code to supply through the field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR2Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecR2Exam = ctrl

        ctrl.ID = "LLRRecR2Exam"

        __BuildControlLLRRecR2Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecR1Exam label, the last R-side LLRRec builder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR1Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecR1Exam = ctrl

        ctrl.ID = "LLRRecR1Exam"

        __BuildControlLLRRecR1Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecL1Exam label builder, first of the ascending L-side LLRRec labels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL1Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecL1Exam = ctrl

        ctrl.ID = "LLRRecL1Exam"

        __BuildControlLLRRecL1Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecL2Exam label: creates the element, assigns the field, sets the ID and returns it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL2Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecL2Exam = ctrl

        ctrl.ID = "LLRRecL2Exam"

        __BuildControlLLRRecL2Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecL3Exam label builder with the same shape as the rest.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL3Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecL3Exam = ctrl

        ctrl.ID = "LLRRecL3Exam"

        __BuildControlLLRRecL3Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecL4Exam label: an empty label element identified by the field name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL4Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecL4Exam = ctrl

        ctrl.ID = "LLRRecL4Exam"

        __BuildControlLLRRecL4Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecL5Exam label builder; the rendered tag is label because of the string passed to the
    ''' constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL5Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecL5Exam = ctrl

        ctrl.ID = "LLRRecL5Exam"

        __BuildControlLLRRecL5Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecL6Exam label: the instance is published through its field before being returned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL6Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecL6Exam = ctrl

        ctrl.ID = "LLRRecL6Exam"

        __BuildControlLLRRecL6Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecL7Exam label builder, matching its neighbours step for step.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL7Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecL7Exam = ctrl

        ctrl.ID = "LLRRecL7Exam"

        __BuildControlLLRRecL7Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRRecL8Exam label, the last of the sixteen LLRRec builders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL8Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRRecL8Exam = ctrl

        ctrl.ID = "LLRRecL8Exam"

        __BuildControlLLRRecL8Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRMobR8Exam label builder, starting the LLRMob set at R8 like the other sets.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRMobR8Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRMobR8Exam = ctrl

        ctrl.ID = "LLRMobR8Exam"

        __BuildControlLLRMobR8Exam = ctrl

    End Function


    ''' <summary>
    ''' LLRMobR7Exam label: creates the label element, stores it in the LLRMobR7Exam field, sets the
    ''' same text as its ID and returns it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRMobR7Exam() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.LLRMobR7Exam = ctrl

        ctrl.ID = "LLRMobR7Exam"

        __BuildControlLLRMobR7Exam = ctrl

    End Function


End Class
End Namespace
