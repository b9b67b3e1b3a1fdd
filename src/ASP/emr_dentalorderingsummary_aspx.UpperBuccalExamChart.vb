' Builds part of an exam chart as server controls: a left-floated container holding an image and
' thirty-two labels separated by table-cell markup, plus single-control builders for more labels
' and a second image. Each builder makes a fresh control, stores it in the page field of the same
' name, sets its ID to that name and returns it, so page code can fill the labels through those
' fields once the tree exists. The container builder calls the other builders and appends each
' result through IParserAccessor.AddParsedSubObject, so the order of those calls is the order of
' the rendered markup. Inline strings and resource-based literals supply the HTML between controls
' and must stay balanced with each other.
Namespace ASP
Partial Public Class emr_dentalorderingsummary_aspx
    Inherits Global.EMR_DentalOrderingSummary

#Region "Controls"
    ''' <summary>
    ''' Create control UBRRecR4Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecR4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' __BuildControldivUpperBuccalRgtExam appends this label as its twenty-second child
        ' (__ctrl22). After the image and the sixteen UBRPoc labels, the UBRRec labels run R8, R7,
        ' R6, R5, R4, so this is the fifth Rec label in that run.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The "label" tag makes the control render as <label id=...></label>; it stays empty until
        ' page code sets InnerText or InnerHtml through the field.
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' The field is set here, not by the caller, so each call replaces the field with a new instance;
' calling the builder twice would leave the field pointing at a control other than the one the
' first caller attached.
UBRRecR4Exam = __ctrl
' The ID is the same text as the field name, so FindControl by this name and the field reach the
' same object. The rendered id can still carry a naming-container prefix, depending on
' ClientIDMode.
__ctrl.ID = "UBRRecR4Exam"

        ' The control is not yet in the page tree; it renders only after the caller adds it, here
        ' as a child of the upper container.
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecR3Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecR3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Becomes __ctrl23 in the container, the sixth UBRRec label, placed directly after R4 and
        ' separated from it by one "</td><td>" literal.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Same construction as the other labels. Nothing sets content at build time, so an
        ' unfilled label renders as an empty element inside its table cell.
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' Assigning the field before setting the ID is harmless, because both refer to the same object;
' the ID only has to be set before the control joins the tree.
UBRRecR3Exam = __ctrl
__ctrl.ID = "UBRRecR3Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecR2Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecR2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Appended as __ctrl24, the seventh UBRRec label; only R1 follows it before the
        ' resource-based literal that separates the R labels from the L labels.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' Page code reads and writes this label through the field, which holds the instance from the most
' recent build.
UBRRecR2Exam = __ctrl
' IDs must be unique within the naming container. This one differs from the UBRPoc label for the
' same position only by "Rec" in place of "Poc".
__ctrl.ID = "UBRRecR2Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecR1Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecR1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Appended as __ctrl25, the last of the R-side UBRRec labels. The literal that follows is
        ' the resource-based chunk at offset 15658 rather than the usual "</td><td>" separator.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' The field reference keeps this label reachable after the container has been built and returned.
UBRRecR1Exam = __ctrl
' The ID string must stay in step with the field name, because anything that locates the label by
' ID depends on it.
__ctrl.ID = "UBRRecR1Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecL1Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecL1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Appended as __ctrl26, the first L-side UBRRec label. It comes right after the
        ' resource-based chunk at offset 15658, so it opens the second half of the Rec run.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' Each builder writes only its own field, so the UBRRec builders do not depend on each other's
' order except for the order of the rendered markup.
UBRRecL1Exam = __ctrl
' L-side IDs use "L" plus the same digit pattern as the R side, so R1 and L1 stay distinct.
__ctrl.ID = "UBRRecL1Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecL2Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecL2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Appended as __ctrl27, the second L-side UBRRec label, between the L1 and L3 cells.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' The field is overwritten on every call; read it only after the container builder has run, or it
' holds the previous instance or nothing.
UBRRecL2Exam = __ctrl
__ctrl.ID = "UBRRecL2Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecL3Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecL3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Appended as __ctrl28. From L1 the digits rise (L1, L2, L3 …), whereas the R side falls
        ' from R8 to R1, so the cells read R8 … R1, L1 … L8 from first to last.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' The container builder discards its local copy once the label is appended, so this field is the
' lasting handle.
UBRRecL3Exam = __ctrl
__ctrl.ID = "UBRRecL3Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecL4Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecL4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Appended as __ctrl29, the fourth L-side UBRRec label.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' Both the field and the parent's Controls collection now refer to this instance.
UBRRecL4Exam = __ctrl
__ctrl.ID = "UBRRecL4Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecL5Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecL5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Appended as __ctrl30, halfway through the L-side Rec labels, which run from __ctrl26 to
        ' __ctrl33.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
UBRRecL5Exam = __ctrl
' Renaming this ID without updating anything that looks the label up by name would break those
' lookups. The field itself is bound by the identifier, not by this string.
__ctrl.ID = "UBRRecL5Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecL6Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecL6Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Appended as __ctrl31, the sixth L-side UBRRec label.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' The stored reference is how page code reaches this cell's label to fill it.
UBRRecL6Exam = __ctrl
__ctrl.ID = "UBRRecL6Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecL7Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecL7Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Appended as __ctrl32, the second-to-last control in the container.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' The field and the ID both take the same name, matching the pattern of every label builder in
' this class.
UBRRecL7Exam = __ctrl
__ctrl.ID = "UBRRecL7Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control UBRRecL8Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUBRRecL8Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Appended as __ctrl33, the last control in the container. The literal after it closes the
        ' final cell, the row, the table and the inner div.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' This is the last field the container builder sets through its callees before it returns.
UBRRecL8Exam = __ctrl
' Last ID in the UBRRec sequence; the highest L digit used in the row is 8.
__ctrl.ID = "UBRRecL8Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control divUpperBuccalRgtExam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivUpperBuccalRgtExam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' The container is a plain div built as a generic HTML control. Its content comes entirely
        ' from the children appended below, not from InnerHtml.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
' The field is assigned before any child is built, so the container is reachable by page code even
' while its content is still being assembled.
divUpperBuccalRgtExam = __ctrl
__ctrl.ID = "divUpperBuccalRgtExam"
' The style goes into Attributes and is rendered verbatim. At 49.5% width, floated left, the box
' leaves room in the same line for another element up to 50.5% of the parent's width.
__ctrl.Attributes("style") = "width: 49.5%; float: left;"

        ' This is the same div seen through IParserAccessor. AddParsedSubObject adds each object
        ' to the div's Controls in call order, and that order is the render order, so moving a
        ' call moves its output.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        ' Opens an inner div that spans the container. Its matching </div> is in the closing
        ' literal at the end of this method. The leading CR LF and spaces only reproduce
        ' indentation, and DirectCast to String does not change the value.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(DirectCast("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <div style=""width: 100%; background-position-x: center; background-repeat: no-repeat; background-image: url();"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ", String)))
        
        ' The image is the first control child, so it renders inside the inner div ahead of every
        ' label.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlImage
        __ctrl1 = Me.__BuildControlimgUpperBuccalRgtExam()
' The image is appended here and nowhere else in this method; its builder also stores it in its
' own field.
__parser.AddParsedSubObject(__ctrl1)
        
        ' CreateResourceBasedLiteralControl takes an offset, a size and an ASCII-only flag. This
        ' chunk spans offset 12903 for 2113, so it ends at 15016, exactly where the next chunk
        ' begins.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12903, 2113, true))
                                                        
        ' The UBRPoc labels start here in the order R8 down to R1. Each one is built, stored in
        ' its field and appended in a single step.
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlUBRPocR8Exam()
__parser.AddParsedSubObject(__ctrl2)
        
        ' Each separator literal closes the current cell and opens the next, with CR LF and
        ' indentation between. Deleting one would put two labels in the same cell; adding one
        ' would create an empty cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' Second UBRPoc label (R7), __ctrl3; the numbering of __ctrlN follows the order in which
        ' children are appended.
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControlUBRPocR7Exam()
__parser.AddParsedSubObject(__ctrl3)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl4, UBRPoc R6.
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlUBRPocR6Exam()
__parser.AddParsedSubObject(__ctrl4)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl5, UBRPoc R5.
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5 = Me.__BuildControlUBRPocR5Exam()
__parser.AddParsedSubObject(__ctrl5)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl6, UBRPoc R4, halfway through the R side of the Poc run.
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl6 = Me.__BuildControlUBRPocR4Exam()
__parser.AddParsedSubObject(__ctrl6)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl7, UBRPoc R3.
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl7 = Me.__BuildControlUBRPocR3Exam()
__parser.AddParsedSubObject(__ctrl7)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl8, UBRPoc R2.
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlUBRPocR2Exam()
__parser.AddParsedSubObject(__ctrl8)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl9, UBRPoc R1, the last R-side Poc label. No "</td><td>" literal follows it; a
        ' resource chunk does instead.
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl9 = Me.__BuildControlUBRPocR1Exam()
__parser.AddParsedSubObject(__ctrl9)
        
        ' This chunk sits between R1 and L1 and spans offset 15016 for 265, which is the end of
        ' the previous chunk (12903 + 2113). The Rec run uses another 265-long chunk at the same
        ' R1–L1 position.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15016, 265, true))
                                                        
        ' The L-side UBRPoc labels start here and run L1 to L8 as __ctrl10 to __ctrl17.
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl10 = Me.__BuildControlUBRPocL1Exam()
__parser.AddParsedSubObject(__ctrl10)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl11, UBRPoc L2.
        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl11 = Me.__BuildControlUBRPocL2Exam()
__parser.AddParsedSubObject(__ctrl11)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl12, UBRPoc L3.
        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl12 = Me.__BuildControlUBRPocL3Exam()
__parser.AddParsedSubObject(__ctrl12)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl13, UBRPoc L4.
        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl13 = Me.__BuildControlUBRPocL4Exam()
__parser.AddParsedSubObject(__ctrl13)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl14, UBRPoc L5.
        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl14 = Me.__BuildControlUBRPocL5Exam()
__parser.AddParsedSubObject(__ctrl14)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl15, UBRPoc L6.
        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl15 = Me.__BuildControlUBRPocL6Exam()
__parser.AddParsedSubObject(__ctrl15)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl16, UBRPoc L7.
        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl16 = Me.__BuildControlUBRPocL7Exam()
__parser.AddParsedSubObject(__ctrl16)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl17, UBRPoc L8, the sixteenth and last Poc label.
        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl17 = Me.__BuildControlUBRPocL8Exam()
__parser.AddParsedSubObject(__ctrl17)
        
        ' This chunk separates the Poc run from the Rec run and spans offset 15281 (15016 + 265)
        ' for 377, ending at 15658. The four resource chunks in this method cover one unbroken
        ' range from 12903 to 15923.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15281, 377, true))
                                                        
        ' The UBRRec run starts here with the same R8 … R1, L1 … L8 order and the same separators
        ' as the Poc run, as __ctrl18 to __ctrl33.
        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl18 = Me.__BuildControlUBRRecR8Exam()
__parser.AddParsedSubObject(__ctrl18)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl19, UBRRec R7.
        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl19 = Me.__BuildControlUBRRecR7Exam()
__parser.AddParsedSubObject(__ctrl19)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl20, UBRRec R6.
        Dim __ctrl20 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl20 = Me.__BuildControlUBRRecR6Exam()
__parser.AddParsedSubObject(__ctrl20)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl21, UBRRec R5.
        Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl21 = Me.__BuildControlUBRRecR5Exam()
__parser.AddParsedSubObject(__ctrl21)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl22, UBRRec R4; the builder for this label is the first method in this class.
        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl22 = Me.__BuildControlUBRRecR4Exam()
__parser.AddParsedSubObject(__ctrl22)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl23, UBRRec R3.
        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl23 = Me.__BuildControlUBRRecR3Exam()
__parser.AddParsedSubObject(__ctrl23)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl24, UBRRec R2.
        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl24 = Me.__BuildControlUBRRecR2Exam()
__parser.AddParsedSubObject(__ctrl24)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl25, UBRRec R1, the last R-side Rec label.
        Dim __ctrl25 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl25 = Me.__BuildControlUBRRecR1Exam()
__parser.AddParsedSubObject(__ctrl25)
        
        ' This chunk spans offset 15658 for 265, starting where the 377-long chunk ends (15281 +
        ' 377). It has the same length as the Poc run's R1–L1 chunk at 15016.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15658, 265, true))
                                                        
        ' __ctrl26, UBRRec L1, the first L-side Rec label.
        Dim __ctrl26 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl26 = Me.__BuildControlUBRRecL1Exam()
__parser.AddParsedSubObject(__ctrl26)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl27, UBRRec L2.
        Dim __ctrl27 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl27 = Me.__BuildControlUBRRecL2Exam()
__parser.AddParsedSubObject(__ctrl27)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl28, UBRRec L3.
        Dim __ctrl28 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl28 = Me.__BuildControlUBRRecL3Exam()
__parser.AddParsedSubObject(__ctrl28)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl29, UBRRec L4.
        Dim __ctrl29 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl29 = Me.__BuildControlUBRRecL4Exam()
__parser.AddParsedSubObject(__ctrl29)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl30, UBRRec L5.
        Dim __ctrl30 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl30 = Me.__BuildControlUBRRecL5Exam()
__parser.AddParsedSubObject(__ctrl30)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl31, UBRRec L6.
        Dim __ctrl31 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl31 = Me.__BuildControlUBRRecL6Exam()
__parser.AddParsedSubObject(__ctrl31)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl32, UBRRec L7.
        Dim __ctrl32 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl32 = Me.__BuildControlUBRRecL7Exam()
__parser.AddParsedSubObject(__ctrl32)
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
                                                        
        ' __ctrl33, UBRRec L8, the final control child.
        Dim __ctrl33 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl33 = Me.__BuildControlUBRRecL8Exam()
__parser.AddParsedSubObject(__ctrl33)
        
        ' Closes the last cell, the row, the table and the inner div opened at the start. None of
        ' the inline strings here opens a <table> or <tr>, so a change to the resource chunks and
        ' a change to this closing text must be made together to keep the markup balanced.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
                                                        
' The div now has 67 children: 33 controls (the image and 32 labels) and 34 literals (the opening
' string, 4 resource chunks, 28 separators and the closing string).
Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control imgLowerBuccalRgtExam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlimgLowerBuccalRgtExam() As System.Web.UI.HtmlControls.HtmlImage

        ' A second image control, built the same way as the labels: create it, store it in its
        ' field, configure it and return it.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlImage
        ' HtmlImage renders an <img> element with the attributes set below.
        __ctrl = New System.Web.UI.HtmlControls.HtmlImage()
' The field is set first, so page code can later change Src or attributes through it.
imgLowerBuccalRgtExam = __ctrl
' Height and width of 100% size the image to its containing block; the style is written verbatim
' from Attributes.
__ctrl.Attributes("style") = "height: 100%; width: 100%; z-index: 24;"
__ctrl.ID = "imgLowerBuccalRgtExam"
' Src is set through the property, which HtmlImage resolves as a URL when rendering; the data-url
' value below goes through Attributes and is written as given.
__ctrl.Src = ""
' data-url is a custom attribute that client script can read as dataset.url; the server does not
' interpret it.
__ctrl.Attributes("data-url") = ""

        ' The image is returned for a caller to attach; until that happens it does not render.
        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocR8Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocR8Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' The LBRPoc and LBRRec builders follow the same pattern as the UBR ones, but with an
        ' "LBR" prefix, so their IDs and fields never collide with the UBR set.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' The field holds the most recently built instance; a second call to this builder replaces it.
LBRPocR8Exam = __ctrl
' The ID combines the LBR prefix, "Poc", the side letter and the digit, the same scheme as the
' upper labels.
__ctrl.ID = "LBRPocR8Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocR7Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocR7Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same construction: a label element with no initial content, left for page code to fill.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' The field and the ID use the same name, so this label can be reached either through the field or
' by ID lookup.
LBRPocR7Exam = __ctrl
__ctrl.ID = "LBRPocR7Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocR6Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocR6Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPoc R6 label; this builder writes no state other than its own field.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocR6Exam = __ctrl
__ctrl.ID = "LBRPocR6Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocR5Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocR5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Renders as an empty <label> until page code writes text to it through the field.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocR5Exam = __ctrl
__ctrl.ID = "LBRPocR5Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocR4Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocR4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Each builder returns a brand-new control, so the only state shared between builders is
        ' the page fields.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocR4Exam = __ctrl
__ctrl.ID = "LBRPocR4Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocR3Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocR3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRPoc R3.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocR3Exam = __ctrl
__ctrl.ID = "LBRPocR3Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocR2Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocR2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRPoc R2.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocR2Exam = __ctrl
__ctrl.ID = "LBRPocR2Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocR1Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocR1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' LBRPoc R1, the last of the R digits, which run down from 8 to 1.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocR1Exam = __ctrl
__ctrl.ID = "LBRPocR1Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocL1Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocL1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' LBRPoc L1 starts the L digits, which rise from 1 to 8.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocL1Exam = __ctrl
__ctrl.ID = "LBRPocL1Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocL2Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocL2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocL2Exam = __ctrl
' Changing this string affects ID-based lookups and the rendered id, but not code that goes
' through the field.
__ctrl.ID = "LBRPocL2Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocL3Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocL3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRPoc L3.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocL3Exam = __ctrl
__ctrl.ID = "LBRPocL3Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocL4Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocL4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRPoc L4.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocL4Exam = __ctrl
__ctrl.ID = "LBRPocL4Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocL5Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocL5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRPoc L5.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocL5Exam = __ctrl
__ctrl.ID = "LBRPocL5Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocL6Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocL6Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRPoc L6.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocL6Exam = __ctrl
__ctrl.ID = "LBRPocL6Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocL7Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocL7Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRPoc L7.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocL7Exam = __ctrl
__ctrl.ID = "LBRPocL7Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRPocL8Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRPocL8Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' LBRPoc L8, the last Poc-group builder for the lower set.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRPocL8Exam = __ctrl
__ctrl.ID = "LBRPocL8Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecR8Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecR8Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' The LBRRec builders begin here, mirroring the UBRRec set digit for digit, R8 through L8.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
' The field assignment is the builder's only side effect apart from the new control it returns.
LBRRecR8Exam = __ctrl
__ctrl.ID = "LBRRecR8Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecR7Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecR7Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec R7.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecR7Exam = __ctrl
__ctrl.ID = "LBRRecR7Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecR6Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecR6Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec R6.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecR6Exam = __ctrl
__ctrl.ID = "LBRRecR6Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecR5Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecR5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec R5.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecR5Exam = __ctrl
__ctrl.ID = "LBRRecR5Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecR4Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecR4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec R4.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecR4Exam = __ctrl
__ctrl.ID = "LBRRecR4Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecR3Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecR3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec R3.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecR3Exam = __ctrl
__ctrl.ID = "LBRRecR3Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecR2Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecR2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec R2.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecR2Exam = __ctrl
__ctrl.ID = "LBRRecR2Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecR1Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecR1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' LBRRec R1; the R and L groups each have eight builders per prefix, sixteen per Poc or
        ' Rec group.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecR1Exam = __ctrl
__ctrl.ID = "LBRRecR1Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecL1Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' LBRRec L1, the first L-side lower Rec label.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecL1Exam = __ctrl
__ctrl.ID = "LBRRecL1Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecL2Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec L2.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecL2Exam = __ctrl
__ctrl.ID = "LBRRecL2Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecL3Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec L3.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecL3Exam = __ctrl
__ctrl.ID = "LBRRecL3Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecL4Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec L4.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecL4Exam = __ctrl
__ctrl.ID = "LBRRecL4Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecL5Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec L5.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecL5Exam = __ctrl
__ctrl.ID = "LBRRecL5Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecL6Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL6Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec L6.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecL6Exam = __ctrl
__ctrl.ID = "LBRRecL6Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecL7Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL7Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Same pattern for LBRRec L7.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecL7Exam = __ctrl
__ctrl.ID = "LBRRecL7Exam"

        Return __ctrl
        
    End Function
    
    ''' <summary>
    ''' Create control LBRRecL8Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL8Exam() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' LBRRec L8, the last builder in this class; like the others, it stores the label in its
        ' field and returns it.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
LBRRecL8Exam = __ctrl
' The ID must stay unique within its naming container alongside the UBRRec L8 ID, which differs
' only in its prefix.
__ctrl.ID = "LBRRecL8Exam"

        Return __ctrl
        
    End Function

#End Region
End Class
End Namespace
