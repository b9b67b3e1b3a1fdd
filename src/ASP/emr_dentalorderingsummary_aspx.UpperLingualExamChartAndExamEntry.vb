Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_dentalorderingsummary_aspx
    Inherits Global.EMR_DentalOrderingSummary

    ''' <summary>
    ''' Builds part of the dental ordering summary page's server control tree: the upper lingual
    ''' exam panel with its grid of label cells, the exam entry container and canvas that nest that
    ''' panel, two treatment plan text divs, and the imgUpperBuccalRgt image with the UBRPoc labels.
    ''' Each __BuildControl function creates one HTML control, stores it in the page field of the
    ''' same name, sets its ID and attributes, and returns it. Container builders call child
    ''' builders in document order and append each result, between literal markup, through
    ''' IParserAccessor, so the order of calls fixes the order of the rendered HTML. The
    ''' DebuggerNonUserCode attribute makes the debugger step over these functions.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR6Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobR6Exam = ctrl
        ctrl.ID = "LLRMobR6Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same shape as every label builder here: an empty label element whose text is blank until
    ''' other page code sets InnerText or InnerHtml through the LLRMobR5Exam field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR5Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobR5Exam = ctrl
        ctrl.ID = "LLRMobR5Exam"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR4Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobR4Exam = ctrl
        ctrl.ID = "LLRMobR4Exam"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR3Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobR3Exam = ctrl
        ctrl.ID = "LLRMobR3Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ID string equals the field name, so FindControl with that ID inside the same naming
    ''' container and the field reach the same object; renaming one without the other splits them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR2Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobR2Exam = ctrl
        ctrl.ID = "LLRMobR2Exam"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR1Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobR1Exam = ctrl
        ctrl.ID = "LLRMobR1Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' LLRMobL1Exam opens the left half of the Mob row; in the panel builder it is appended right
    ''' after the resource block that follows LLRMobR1Exam, not after an inline cell separator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL1Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobL1Exam = ctrl
        ctrl.ID = "LLRMobL1Exam"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL2Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobL2Exam = ctrl
        ctrl.ID = "LLRMobL2Exam"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL3Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobL3Exam = ctrl
        ctrl.ID = "LLRMobL3Exam"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL4Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobL4Exam = ctrl
        ctrl.ID = "LLRMobL4Exam"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL5Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobL5Exam = ctrl
        ctrl.ID = "LLRMobL5Exam"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL6Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobL6Exam = ctrl
        ctrl.ID = "LLRMobL6Exam"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL7Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobL7Exam = ctrl
        ctrl.ID = "LLRMobL7Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' LLRMobL8Exam is the last label in the panel, so its cell is closed by the final literal in
    ''' the panel builder rather than by a separator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL8Exam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        LLRMobL8Exam = ctrl
        ctrl.ID = "LLRMobL8Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Lays out three rows of sixteen labels each (Poc, Rec, Mob), 48 in all, under an image,
    ''' inside a div floated right. Within a row the right-side labels run R8 down to R1 and the
    ''' left-side labels run L1 up to L8, which must match the column order of the table header
    ''' markup that comes before them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivUpperLingualRgtExam() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        divUpperLingualRgtExam = ctrl
        ctrl.ID = "divUpperLingualRgtExam"
        ' At 49.5% width, two panels of this width take 99% of the line and fit side by side; the
        ' float places this one on the right.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 49.5%; float: right;")
        Dim img As HtmlImage
        ' These locals only carry each builder's result to AddParsedSubObject; the lasting
        ' references are the page fields each builder sets, so the locals can be dropped without
        ' changing what other code sees.
        Dim lblPocL1, lblPocL2, lblPocL3, lblPocL4, lblPocL5, lblPocL6, lblPocL7, lblPocL8,
            lblRecR8, lblRecR7, lblPocR8, lblRecR6, lblRecR5, lblRecR4, lblRecR3, lblRecR2, lblRecR1,
            lblRecL1, lblRecL2, lblRecL3, lblRecL4, lblPocR7, lblRecL5, lblRecL6, lblRecL7, lblRecL8,
            lblMobR8, lblMobR7, lblMobR6, lblMobR5, lblMobR4, lblMobR3, lblPocR6, lblMobR2, lblMobR1,
            lblMobL1, lblMobL2, lblMobL3, lblMobL4, lblMobL5, lblMobL6, lblMobL7, lblMobL8,
            lblPocR5, lblPocR4, lblPocR3, lblPocR2, lblPocR1 As HtmlGenericControl
        ' For an HtmlGenericControl, AddParsedSubObject appends to Controls, so every call below
        ' adds the next child in render order.
        Dim parser As IParserAccessor = ctrl
        ' Opens an inner div that the last literal of this function closes, together with the
        ' table it wraps.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <div style=""margin-top: 15px; width: 100%; background-position-x: center; background-repeat: no-repeat;"">" & vbCrLf & "                                            "))
        ' The image is the first child of the inner div, so it renders above the label table.
        img = __BuildControlimgUpperLingualRgtExam()
        parser.AddParsedSubObject(img)
        ' Pulls a block of static markup from the page's resource string rather than from an
        ' inline literal; it sits between the image and the first Poc label, so it has to supply
        ' whatever table and row markup those label cells need.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22619, 2121, True))
        ' R8 is the first cell of the Poc row; the order of the builder calls that follow is the
        ' column order of the row.
        lblPocR8 = __BuildControlLLRPocR8Exam()
        parser.AddParsedSubObject(lblPocR8)
        ' Each separator closes the current cell and opens the next, so a label is always left
        ' inside an open cell; adding or removing a label without its separator shifts every later
        ' column.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocR7 = __BuildControlLLRPocR7Exam()
        parser.AddParsedSubObject(lblPocR7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocR6 = __BuildControlLLRPocR6Exam()
        parser.AddParsedSubObject(lblPocR6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocR5 = __BuildControlLLRPocR5Exam()
        parser.AddParsedSubObject(lblPocR5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocR4 = __BuildControlLLRPocR4Exam()
        parser.AddParsedSubObject(lblPocR4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocR3 = __BuildControlLLRPocR3Exam()
        parser.AddParsedSubObject(lblPocR3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocR2 = __BuildControlLLRPocR2Exam()
        parser.AddParsedSubObject(lblPocR2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        ' R1 ends the right half of the row; the next step is a resource block instead of an
        ' inline separator.
        lblPocR1 = __BuildControlLLRPocR1Exam()
        parser.AddParsedSubObject(lblPocR1)
        ' Sits between R1 and L1; the same placement recurs in the Rec and Mob rows, so any change
        ' to the split between the right and left halves has to be made in all three.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24740, 265, True))
        lblPocL1 = __BuildControlLLRPocL1Exam()
        parser.AddParsedSubObject(lblPocL1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocL2 = __BuildControlLLRPocL2Exam()
        parser.AddParsedSubObject(lblPocL2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocL3 = __BuildControlLLRPocL3Exam()
        parser.AddParsedSubObject(lblPocL3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocL4 = __BuildControlLLRPocL4Exam()
        parser.AddParsedSubObject(lblPocL4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocL5 = __BuildControlLLRPocL5Exam()
        parser.AddParsedSubObject(lblPocL5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocL6 = __BuildControlLLRPocL6Exam()
        parser.AddParsedSubObject(lblPocL6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblPocL7 = __BuildControlLLRPocL7Exam()
        parser.AddParsedSubObject(lblPocL7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        ' L8 closes the Poc row; the following resource block ends that row and starts the Rec
        ' row.
        lblPocL8 = __BuildControlLLRPocL8Exam()
        parser.AddParsedSubObject(lblPocL8)
        ' Row boundary. Each row uses 14 inline separators plus one mid-row resource block for its
        ' 16 labels; the two row breaks come from resource blocks of their own.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25005, 377, True))
        lblRecR8 = __BuildControlLLRRecR8Exam()
        parser.AddParsedSubObject(lblRecR8)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecR7 = __BuildControlLLRRecR7Exam()
        parser.AddParsedSubObject(lblRecR7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecR6 = __BuildControlLLRRecR6Exam()
        parser.AddParsedSubObject(lblRecR6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecR5 = __BuildControlLLRRecR5Exam()
        parser.AddParsedSubObject(lblRecR5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecR4 = __BuildControlLLRRecR4Exam()
        parser.AddParsedSubObject(lblRecR4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecR3 = __BuildControlLLRRecR3Exam()
        parser.AddParsedSubObject(lblRecR3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecR2 = __BuildControlLLRRecR2Exam()
        parser.AddParsedSubObject(lblRecR2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecR1 = __BuildControlLLRRecR1Exam()
        parser.AddParsedSubObject(lblRecR1)
        ' Mid-row block of the Rec row, between R1 and L1, as in the Poc row.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25382, 265, True))
        lblRecL1 = __BuildControlLLRRecL1Exam()
        parser.AddParsedSubObject(lblRecL1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecL2 = __BuildControlLLRRecL2Exam()
        parser.AddParsedSubObject(lblRecL2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecL3 = __BuildControlLLRRecL3Exam()
        parser.AddParsedSubObject(lblRecL3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecL4 = __BuildControlLLRRecL4Exam()
        parser.AddParsedSubObject(lblRecL4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecL5 = __BuildControlLLRRecL5Exam()
        parser.AddParsedSubObject(lblRecL5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecL6 = __BuildControlLLRRecL6Exam()
        parser.AddParsedSubObject(lblRecL6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecL7 = __BuildControlLLRRecL7Exam()
        parser.AddParsedSubObject(lblRecL7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblRecL8 = __BuildControlLLRRecL8Exam()
        parser.AddParsedSubObject(lblRecL8)
        ' Ends the Rec row and starts the Mob row, the last of the three.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25647, 377, True))
        lblMobR8 = __BuildControlLLRMobR8Exam()
        parser.AddParsedSubObject(lblMobR8)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobR7 = __BuildControlLLRMobR7Exam()
        parser.AddParsedSubObject(lblMobR7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobR6 = __BuildControlLLRMobR6Exam()
        parser.AddParsedSubObject(lblMobR6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobR5 = __BuildControlLLRMobR5Exam()
        parser.AddParsedSubObject(lblMobR5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobR4 = __BuildControlLLRMobR4Exam()
        parser.AddParsedSubObject(lblMobR4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobR3 = __BuildControlLLRMobR3Exam()
        parser.AddParsedSubObject(lblMobR3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobR2 = __BuildControlLLRMobR2Exam()
        parser.AddParsedSubObject(lblMobR2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobR1 = __BuildControlLLRMobR1Exam()
        parser.AddParsedSubObject(lblMobR1)
        ' Mid-row block of the Mob row, between R1 and L1.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26024, 265, True))
        lblMobL1 = __BuildControlLLRMobL1Exam()
        parser.AddParsedSubObject(lblMobL1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobL2 = __BuildControlLLRMobL2Exam()
        parser.AddParsedSubObject(lblMobL2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobL3 = __BuildControlLLRMobL3Exam()
        parser.AddParsedSubObject(lblMobL3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobL4 = __BuildControlLLRMobL4Exam()
        parser.AddParsedSubObject(lblMobL4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobL5 = __BuildControlLLRMobL5Exam()
        parser.AddParsedSubObject(lblMobL5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobL6 = __BuildControlLLRMobL6Exam()
        parser.AddParsedSubObject(lblMobL6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobL7 = __BuildControlLLRMobL7Exam()
        parser.AddParsedSubObject(lblMobL7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        lblMobL8 = __BuildControlLLRMobL8Exam()
        parser.AddParsedSubObject(lblMobL8)
        ' Closes the last cell, the row, the table and the inner div opened by the first literal;
        ' it is the only place those closing tags appear, so no label may be appended after it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </div>" & vbCrLf & "                                    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Groups four exam panels inside one padded div. Each child builder also sets its own page
    ''' field, so after this returns all four panels can be reached through those fields as well as
    ''' through this div's Controls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivExmEntryCanvasContent() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        divExmEntryCanvasContent = ctrl
        ctrl.ID = "divExmEntryCanvasContent"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding:10px;")
        Dim divUpperBuccal, divLowerBuccal, divUpperPalatal, divUpperLingual As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        ' Whitespace literals between the panels only keep the HTML indentation; they do not
        ' change the layout.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        ' Panel order here is render order; with the panels floated at about half width, swapping
        ' calls moves panels between left and right positions and between lines.
        divUpperBuccal = __BuildControldivUpperBuccalRgtExam()
        parser.AddParsedSubObject(divUpperBuccal)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        divLowerBuccal = __BuildControldivLowerBuccalRgtExam()
        parser.AddParsedSubObject(divLowerBuccal)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        divUpperPalatal = __BuildControldivUpperpalatalRgtExam()
        parser.AddParsedSubObject(divUpperPalatal)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        ' The upper lingual panel is the last child, so it renders after the other three panels in
        ' the canvas.
        divUpperLingual = __BuildControldivUpperLingualRgtExam()
        parser.AddParsedSubObject(divUpperLingual)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Top-level exam entry box: a resource-based header block, the divExmEntryContent section,
    ''' then the canvas with the four exam panels. Building it builds that whole subtree and sets
    ''' every page field inside it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivExmEntry() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        divExmEntry = ctrl
        ' Sets TemplateControl to the page, so resource and template lookups made through this
        ' control resolve against the page.
        ctrl.TemplateControl = Me
        ctrl.ID = "divExmEntry"
        ' Hidden at build time: a control with Visible False renders nothing, including its
        ' children, yet the subtree is still built, so its labels and images can be filled through
        ' their fields before the box is shown.
        ctrl.Visible = False
        ' The class list and the inline overflow style go straight onto the div tag; styling comes
        ' from the page's stylesheet rules for these class names.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "TSDashBoard FiftyPerW LGBorder LGShadow W98")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: visible;")
        Dim divContent, divCanvasContent As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        ' Static markup from the page resource comes first inside the box, ahead of both content
        ' sections.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26289, 308, True))
        ' divExmEntryContent is built and appended before the canvas, so it renders above the exam
        ' panels.
        divContent = __BuildControldivExmEntryContent()
        parser.AddParsedSubObject(divContent)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              " & vbCrLf & "                            "))
        ' Building the canvas here is what triggers the four panel builders, including the upper
        ' lingual label grid above.
        divCanvasContent = __BuildControldivExmEntryCanvasContent()
        parser.AddParsedSubObject(divCanvasContent)
        ' Final whitespace and markup after the canvas; it is added last so that it follows both
        ' content sections.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            " & vbCrLf & "                        </div>" & vbCrLf & "                    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Empty container for treatment plan text filled by other page code.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivtreatplan() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        divtreatplan = ctrl
        ctrl.ID = "divtreatplan"
        ' pre-wrap keeps the spaces and line breaks of the text put in this div, and break-word
        ' lets a long unbroken word wrap instead of overflowing the padded box.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "white-space:pre-wrap; word-wrap:break-word; padding:10px")
        Return ctrl
    End Function

    ''' <summary>
    ''' Same wrapping rules as divtreatplan, but with no padding, so the text sits flush with the
    ''' div's edges.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivprevtreatplan() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        divprevtreatplan = ctrl
        ctrl.ID = "divprevtreatplan"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "white-space:pre-wrap; word-wrap:break-word; padding:0px")
        Return ctrl
    End Function

    ''' <summary>
    ''' The image has no fixed size of its own; the 100% height and width stretch it to its parent,
    ''' so the parent's dimensions decide the image size.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlimgUpperBuccalRgt() As HtmlImage
        Dim img As New HtmlImage()
        imgUpperBuccalRgt = img
        ' The z-index only takes effect when the image is positioned; the style here sets no
        ' position of its own.
        CType(img, IAttributeAccessor).SetAttribute("style", "height: 100%; width: 100%; z-index: 24;")
        img.ID = "imgUpperBuccalRgt"
        img.Src = ""
        ' data-url is set as a plain attribute through IAttributeAccessor, so it renders on the
        ' img tag as written and is not treated as a server-resolved URL.
        CType(img, IAttributeAccessor).SetAttribute("data-url", "")
        Return img
    End Function

    ''' <summary>
    ''' Poc label for the R8 cell of the upper buccal set, built the same way as the LLR labels:
    ''' stored in UBRPocR8, given a matching ID, and left without text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocR8() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocR8 = ctrl
        ctrl.ID = "UBRPocR8"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocR7() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocR7 = ctrl
        ctrl.ID = "UBRPocR7"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocR6() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocR6 = ctrl
        ctrl.ID = "UBRPocR6"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocR5() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocR5 = ctrl
        ctrl.ID = "UBRPocR5"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocR4() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocR4 = ctrl
        ctrl.ID = "UBRPocR4"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocR3() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocR3 = ctrl
        ctrl.ID = "UBRPocR3"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocR2() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocR2 = ctrl
        ctrl.ID = "UBRPocR2"
        Return ctrl
    End Function

    ''' <summary>
    ''' UBRPocR1 and UBRPocL1 are separate fields with separate IDs; each cell label is reached by
    ''' its own ID and field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocR1() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocR1 = ctrl
        ctrl.ID = "UBRPocR1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocL1() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocL1 = ctrl
        ctrl.ID = "UBRPocL1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocL2() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocL2 = ctrl
        ctrl.ID = "UBRPocL2"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocL3() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocL3 = ctrl
        ctrl.ID = "UBRPocL3"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocL4() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocL4 = ctrl
        ctrl.ID = "UBRPocL4"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocL5() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocL5 = ctrl
        ctrl.ID = "UBRPocL5"
        Return ctrl
    End Function

    ''' <summary>
    ''' UBRPocL6 follows the same pattern; every label builder in this set creates a fresh control
    ''' per call and overwrites the field, so calling a builder twice leaves the field pointing at
    ''' the newer control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUBRPocL6() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        UBRPocL6 = ctrl
        ctrl.ID = "UBRPocL6"
        Return ctrl
    End Function

End Class
End Namespace
