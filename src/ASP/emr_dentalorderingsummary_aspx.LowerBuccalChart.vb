' Builds part of the server-side control tree for the dental ordering summary page: empty label
' elements for chart cells, one image, and a container div holding the right-hand lower buccal
' chart. Each builder creates one control, stores it in the matching page field, sets its ID and
' returns it to the caller, which adds it to a parent. The div builder is the only method here
' that assembles a subtree: it calls the LBR label builders one by one and interleaves them with
' literal markup. Its call order is therefore the render order of the cells. The page fields are
' the shared state, and page code can only write into a label after its builder has run.
Imports System.Data.SqlClient
Imports CylazaFx40
Imports System.Web
Imports System.Web.Mail
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_dentalorderingsummary_aspx
    Inherits Global.EMR_DentalOrderingSummary

    ''' <summary>
    ''' DebuggerNonUserCode tells the debugger to step over this method. LBRRecL6 is built here and
    ''' attached by the lower buccal div builder as the fourteenth cell of its rec sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL6() As HtmlGenericControl
        ' Every label builder follows the same pattern: create the element, store it in the field,
        ' set the ID, and return it for the caller to add to the tree.
        ' HtmlGenericControl("label") renders a <label> tag with the given ID and no content. The
        ' tag stays empty until page code writes a value into it.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        ' Page code reaches the label through this field. If the assignment were dropped, the
        ' field would stay Nothing even though the label still renders, and any write through it
        ' would throw a NullReferenceException.
        LBRRecL6 = ctrl
        ' The ID must stay unique among controls in the same naming container. ASP.NET raises an
        ' error when it finds duplicate IDs there, so a copied builder with an unchanged ID string
        ' breaks the page.
        ctrl.ID = "LBRRecL6"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL7() As HtmlGenericControl
        ' LBRRecL7 is the fifteenth rec cell. It sits between RecL6 and RecL8 only because of the
        ' order of calls in the div builder, not because of anything in this method.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        LBRRecL7 = ctrl
        ctrl.ID = "LBRRecL7"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLBRRecL8() As HtmlGenericControl
        ' LBRRecL8 is the last label appended to the div. The literal added right after it closes
        ' the final cell and the surrounding table.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        LBRRecL8 = ctrl
        ctrl.ID = "LBRRecL8"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the right half of the lower buccal chart as one div. It holds an inner div with an
    ''' image, then two sequences of 16 labels each (poc and rec), separated by inline and
    ''' resource-based markup. It returns the div for the caller to attach.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivLowerBuccalRgt() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        ' The field is set before any children are added. Page code therefore sees the same
        ' instance that ends up holding the whole subtree.
        divLowerBuccalRgt = ctrl
        ctrl.ID = "divLowerBuccalRgt"
        ' The style is written as a raw attribute and rendered as given. At 49.5% width with float
        ' right, a sibling floated the same way at the same width fits beside it, because 49.5 +
        ' 49.5 = 99, which stays under 100.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 49.5%; float: right;")
        Dim imgCtrl As HtmlImage
        ' These locals only carry each returned label to AddParsedSubObject. The lasting
        ' references are the page fields set inside each builder, so renaming a local changes
        ' nothing outside this method.
        Dim pocL1, pocL2, pocL3, pocL4, pocL5, pocL6, pocL7, pocL8, recR8, recR7, pocR8, recR6, recR5, recR4, recR3, recR2, recR1, recL1, recL2, recL3, recL4, pocR7, recL5, recL6, recL7, recL8, pocR6, pocR5, pocR4, pocR3, pocR2, pocR1 As HtmlGenericControl
        ' Adding through IParserAccessor appends each object to the div's Controls collection in
        ' call order. That order is exactly the order of the rendered HTML.
        Dim parser As IParserAccessor = ctrl
        ' Opens the inner full-width div. The newline and indentation inside the literal are
        ' emitted as is, so they only affect the rendered source, not the layout.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <div style=""width: 100%; background-position-x: center; background-repeat: no-repeat;"">" & vbCrLf & "                                            "))
        imgCtrl = __BuildControlimgLowerBuccalRgt()
        ' The image is the first control after the inner div opens, so it renders ahead of every
        ' label in the chart.
        parser.AddParsedSubObject(imgCtrl)
        ' CreateResourceBasedLiteralControl returns a literal whose text is read from the page's
        ' resource by offset and length. True marks it as template markup. The closing literal at
        ' the end of this method ends a cell, a row and a table, but none of the inline literals
        ' opens them, so that opening markup comes from resource blocks like this one.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29609, 2111, True))
        ' The poc sequence runs R8 down to R1, then L1 up to L8, so pocR8 is the first cell and
        ' pocL8 the sixteenth. Swapping two calls swaps those cells on screen while their IDs stay
        ' the same.
        pocR8 = __BuildControlLBRPocR8()
        parser.AddParsedSubObject(pocR8)
        ' Each plain separator ends the current cell and opens the next. Between two adjacent
        ' labels of the same side there is exactly one such literal, so adding a label means
        ' adding one separator with it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR7 = __BuildControlLBRPocR7()
        parser.AddParsedSubObject(pocR7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR6 = __BuildControlLBRPocR6()
        parser.AddParsedSubObject(pocR6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR5 = __BuildControlLBRPocR5()
        parser.AddParsedSubObject(pocR5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR4 = __BuildControlLBRPocR4()
        parser.AddParsedSubObject(pocR4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR3 = __BuildControlLBRPocR3()
        parser.AddParsedSubObject(pocR3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR2 = __BuildControlLBRPocR2()
        parser.AddParsedSubObject(pocR2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR1 = __BuildControlLBRPocR1()
        parser.AddParsedSubObject(pocR1)
        ' At the boundary between R1 and L1, a resource block takes the place of the plain
        ' separator. Markup that differs from an ordinary cell break sits between the two halves
        ' of the sequence.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31720, 265, True))
        pocL1 = __BuildControlLBRPocL1()
        ' pocL1 is the ninth poc cell, the first on the L side, and it directly follows the R1/L1
        ' resource block.
        parser.AddParsedSubObject(pocL1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL2 = __BuildControlLBRPocL2()
        parser.AddParsedSubObject(pocL2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL3 = __BuildControlLBRPocL3()
        parser.AddParsedSubObject(pocL3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL4 = __BuildControlLBRPocL4()
        parser.AddParsedSubObject(pocL4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL5 = __BuildControlLBRPocL5()
        parser.AddParsedSubObject(pocL5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL6 = __BuildControlLBRPocL6()
        parser.AddParsedSubObject(pocL6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL7 = __BuildControlLBRPocL7()
        parser.AddParsedSubObject(pocL7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        ' pocL8 is the sixteenth and last poc label. The resource block that follows it leads into
        ' the rec sequence.
        pocL8 = __BuildControlLBRPocL8()
        parser.AddParsedSubObject(pocL8)
        ' This resource block ends the poc sequence and precedes the rec sequence. Its offset
        ' directly follows the earlier block at the R1/L1 boundary, since 31720 + 265 = 31985.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31985, 377, True))
        ' The rec sequence repeats the poc order (R8 to R1, then L1 to L8), so the nth rec label
        ' holds the same position in its sequence as the nth poc label. Reordering one sequence
        ' without the other breaks that pairing.
        recR8 = __BuildControlLBRRecR8()
        parser.AddParsedSubObject(recR8)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR7 = __BuildControlLBRRecR7()
        parser.AddParsedSubObject(recR7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR6 = __BuildControlLBRRecR6()
        parser.AddParsedSubObject(recR6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR5 = __BuildControlLBRRecR5()
        parser.AddParsedSubObject(recR5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR4 = __BuildControlLBRRecR4()
        parser.AddParsedSubObject(recR4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR3 = __BuildControlLBRRecR3()
        parser.AddParsedSubObject(recR3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR2 = __BuildControlLBRRecR2()
        parser.AddParsedSubObject(recR2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR1 = __BuildControlLBRRecR1()
        parser.AddParsedSubObject(recR1)
        ' The same-sized resource block again separates R1 from L1, this time in the rec sequence.
        ' Its offset directly follows the previous block, since 31985 + 377 = 32362.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32362, 265, True))
        recL1 = __BuildControlLBRRecL1()
        parser.AddParsedSubObject(recL1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL2 = __BuildControlLBRRecL2()
        parser.AddParsedSubObject(recL2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL3 = __BuildControlLBRRecL3()
        parser.AddParsedSubObject(recL3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL4 = __BuildControlLBRRecL4()
        parser.AddParsedSubObject(recL4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL5 = __BuildControlLBRRecL5()
        parser.AddParsedSubObject(recL5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL6 = __BuildControlLBRRecL6()
        parser.AddParsedSubObject(recL6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL7 = __BuildControlLBRRecL7()
        parser.AddParsedSubObject(recL7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        ' recL8 is the thirty-second and final label added to this div.
        recL8 = __BuildControlLBRRecL8()
        parser.AddParsedSubObject(recL8)
        ' The closing literal ends the last cell, the row, the table and the inner div opened by
        ' the first literal. The outer div itself is closed when the control renders, not by this
        ' text.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </div>" & vbCrLf & "                                    "))
        ' The div is returned for its caller to attach. Until then the subtree is complete but not
        ' part of the page's control tree.
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the image for the right side of the upper palatal chart and stores it in its page
    ''' field for later use by page code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlimgUpperpalatalRgt() As HtmlImage
        Dim ctrl As HtmlImage = New HtmlImage()
        imgUpperpalatalRgt = ctrl
        ' Setting height and width to 100% through a raw style attribute sizes the image to its
        ' containing block, so the parent element decides its on-screen size.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 100%; width: 100%; z-index: 24;")
        ' The ID is set after the style attribute. The two steps are independent, so their order
        ' has no effect on rendering.
        ctrl.ID = "imgUpperpalatalRgt"
        ctrl.Src = ""
        Return ctrl
    End Function

    ''' <summary>
    ''' The UPR label builders follow the same pattern as the LBR ones. The parent they end up under
    ''' is decided by whichever builder calls them, not by these methods.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR8() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocR8 = ctrl
        ctrl.ID = "UPRPocR8"
        Return ctrl
    End Function

    ''' <summary>
    ''' UPRPocR7 follows the R side numbering used by the LBR sequence, counting down from 8 toward
    ''' 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR7() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocR7 = ctrl
        ctrl.ID = "UPRPocR7"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR6() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocR6 = ctrl
        ctrl.ID = "UPRPocR6"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR5() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocR5 = ctrl
        ctrl.ID = "UPRPocR5"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR4() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocR4 = ctrl
        ctrl.ID = "UPRPocR4"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR3() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocR3 = ctrl
        ctrl.ID = "UPRPocR3"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR2() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocR2 = ctrl
        ctrl.ID = "UPRPocR2"
        Return ctrl
    End Function

    ''' <summary>
    ''' UPRPocR1 is the last R side poc label. The next builder switches to the L side, starting at
    ''' 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocR1 = ctrl
        ctrl.ID = "UPRPocR1"
        Return ctrl
    End Function

    ''' <summary>
    ''' UPRPocL1 starts the L side, counting up from 1 to 8.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocL1 = ctrl
        ctrl.ID = "UPRPocL1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL2() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocL2 = ctrl
        ctrl.ID = "UPRPocL2"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL3() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocL3 = ctrl
        ctrl.ID = "UPRPocL3"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL4() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocL4 = ctrl
        ctrl.ID = "UPRPocL4"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL5() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocL5 = ctrl
        ctrl.ID = "UPRPocL5"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL6() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocL6 = ctrl
        ctrl.ID = "UPRPocL6"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL7() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocL7 = ctrl
        ctrl.ID = "UPRPocL7"
        Return ctrl
    End Function

    ''' <summary>
    ''' UPRPocL8 is the highest L side poc label and the last of the sixteen UPR poc builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL8() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRPocL8 = ctrl
        ctrl.ID = "UPRPocL8"
        Return ctrl
    End Function

    ''' <summary>
    ''' The UPRRec builders repeat the same R8 to L8 naming as the UPRPoc ones. Each writes only its
    ''' own field, so they can be called in any order without affecting one another.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR8() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecR8 = ctrl
        ctrl.ID = "UPRRecR8"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR7() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecR7 = ctrl
        ctrl.ID = "UPRRecR7"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR6() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecR6 = ctrl
        ctrl.ID = "UPRRecR6"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR5() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecR5 = ctrl
        ctrl.ID = "UPRRecR5"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR4() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecR4 = ctrl
        ctrl.ID = "UPRRecR4"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR3() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecR3 = ctrl
        ctrl.ID = "UPRRecR3"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR2() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecR2 = ctrl
        ctrl.ID = "UPRRecR2"
        Return ctrl
    End Function

    ''' <summary>
    ''' UPRRecR1 closes the R side of the UPR rec labels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecR1 = ctrl
        ctrl.ID = "UPRRecR1"
        Return ctrl
    End Function

    ''' <summary>
    ''' UPRRecL1 opens the L side of the UPR rec labels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecL1 = ctrl
        ctrl.ID = "UPRRecL1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL2() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecL2 = ctrl
        ctrl.ID = "UPRRecL2"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL3() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecL3 = ctrl
        ctrl.ID = "UPRRecL3"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL4() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecL4 = ctrl
        ctrl.ID = "UPRRecL4"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL5() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecL5 = ctrl
        ctrl.ID = "UPRRecL5"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL6() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecL6 = ctrl
        ctrl.ID = "UPRRecL6"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL7() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecL7 = ctrl
        ctrl.ID = "UPRRecL7"
        Return ctrl
    End Function

    ''' <summary>
    ''' UPRRecL8 is the last of the sixteen UPRRec builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL8() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRRecL8 = ctrl
        ctrl.ID = "UPRRecL8"
        Return ctrl
    End Function

    ''' <summary>
    ''' The UPRMob builders use the same label pattern and the same R8-first naming as the poc and
    ''' rec groups.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR8() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobR8 = ctrl
        ctrl.ID = "UPRMobR8"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR7() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobR7 = ctrl
        ctrl.ID = "UPRMobR7"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR6() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobR6 = ctrl
        ctrl.ID = "UPRMobR6"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR5() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobR5 = ctrl
        ctrl.ID = "UPRMobR5"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR4() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobR4 = ctrl
        ctrl.ID = "UPRMobR4"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR3() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobR3 = ctrl
        ctrl.ID = "UPRMobR3"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR2() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobR2 = ctrl
        ctrl.ID = "UPRMobR2"
        Return ctrl
    End Function

    ''' <summary>
    ''' UPRMobR1 is the last R side mob label. The builders after it switch to the L side.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobR1 = ctrl
        ctrl.ID = "UPRMobR1"
        Return ctrl
    End Function

    ''' <summary>
    ''' UPRMobL1 starts the L side of the mob labels, counting upward.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobL1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobL1 = ctrl
        ctrl.ID = "UPRMobL1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobL2() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobL2 = ctrl
        ctrl.ID = "UPRMobL2"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobL3() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobL3 = ctrl
        ctrl.ID = "UPRMobL3"
        Return ctrl
    End Function

    ''' <summary>
    ''' Like every label builder here, this one leaves the label empty. Its text appears only after
    ''' page code writes to the UPRMobL4 field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobL4() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        UPRMobL4 = ctrl
        ctrl.ID = "UPRMobL4"
        Return ctrl
    End Function

End Class
End Namespace
