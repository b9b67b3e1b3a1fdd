Namespace ASP
Partial Public Class emr_dentalorderingsummary_aspx
    Inherits Global.EMR_DentalOrderingSummary

    ''' <summary>
    ''' Builds the right-floating div that holds the lower buccal chart. The div contains an image
    ''' and then a table with two rows of sixteen labels each. The Poc labels come first and the Rec
    ''' labels second, each row ordered R8 down to R1 and then L1 up to L8. AddParsedSubObject
    ''' appends each child to the end of the div's Controls collection, so call order is render
    ''' order. Moving any call changes the emitted HTML structure. DebuggerNonUserCode makes the
    ''' debugger step over this method by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivLowerBuccalRgtExam() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' With the tag name "div", HtmlGenericControl renders a plain div element. Its attributes
        ' and children are only what the following steps give it.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The page field is pointed at this exact instance, the one that is returned and placed in
        ' the tree. Page code that reads divLowerBuccalRgtExam therefore works on the rendered
        ' div, not a copy.
        divLowerBuccalRgtExam = ctrl
        ' The server ID matches the field name. Lookups such as FindControl depend on this string
        ' staying the same.
        ctrl.ID = "divLowerBuccalRgtExam"
        ' The inline style is set through the generic attribute interface. At 49.5% width the div
        ' leaves 50.5% of its container's width free. float: right pins it to the right edge of
        ' that container.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 49.5%; float: right;")
        Dim imgExam As System.Web.UI.HtmlControls.HtmlImage
        ' These locals only carry each built child from its builder to AddParsedSubObject; the
        ' page fields are set inside the builders themselves. Thirty-two labels are declared: two
        ' rows times two halves of eight. Each is assigned exactly once below.
        Dim pocL1, pocL2, pocL3, pocL4, pocL5, pocL6, pocL7, pocL8, recR8, recR7, pocR8, recR6, recR5, recR4, recR3, recR2, recR1, recL1, recL2, recL3, recL4, pocR7, recL5, recL6, recL7, recL8, pocR6, pocR5, pocR4, pocR3, pocR2, pocR1 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' HtmlGenericControl implements IParserAccessor. Every child, literal or control, goes
        ' through this one accessor, so all of them land in the div's single Controls collection.
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' Opens an inner full-width div that wraps both the image and the table. The line breaks
        ' and spaces inside the literal are written to the response verbatim.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        <div style=""width: 100%; background-position-x: center; background-repeat: no-repeat;"">" & vbCrLf & "                                            "))
        ' The image is built and appended before any table markup, so it renders above the chart
        ' rows inside the inner div.
        imgExam = __BuildControlimgLowerBuccalRgtExam()
        parser.AddParsedSubObject(imgExam)
        ' Static markup is taken from the page's string resource by the offset and length given,
        ' instead of from an inline string. This block sits between the image and the first Poc
        ' label. The separators that follow each begin by closing a cell, so the block must leave
        ' a table cell open for R8 to land in.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15923, 2119, True))
        ' R8 is the first label of the Poc row. The right-side labels are appended in descending
        ' order, R8 through R1, so that is their left-to-right column order.
        pocR8 = __BuildControlLBRPocR8Exam()
        parser.AddParsedSubObject(pocR8)
        ' Each of these identical literals closes the current cell and opens the next, giving
        ' every label its own td. Eight labels need seven separators: R8|R7, R7|R6, and so on down
        ' to R2|R1.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR7 = __BuildControlLBRPocR7Exam()
        parser.AddParsedSubObject(pocR7)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR6 = __BuildControlLBRPocR6Exam()
        parser.AddParsedSubObject(pocR6)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR5 = __BuildControlLBRPocR5Exam()
        parser.AddParsedSubObject(pocR5)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR4 = __BuildControlLBRPocR4Exam()
        parser.AddParsedSubObject(pocR4)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR3 = __BuildControlLBRPocR3Exam()
        parser.AddParsedSubObject(pocR3)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR2 = __BuildControlLBRPocR2Exam()
        parser.AddParsedSubObject(pocR2)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR1 = __BuildControlLBRPocR1Exam()
        parser.AddParsedSubObject(pocR1)
        ' After R1 comes a resource block, not an inline separator. It has the same length
        ' argument (265) as the block at the same R1/L1 position in the Rec row. Like those
        ' separators, it must end with a cell left open for L1.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18042, 265, True))
        ' The left-side labels follow in ascending order, L1 up to L8, so the row runs R8 through
        ' R1 and then L1 through L8: sixteen columns.
        pocL1 = __BuildControlLBRPocL1Exam()
        parser.AddParsedSubObject(pocL1)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL2 = __BuildControlLBRPocL2Exam()
        parser.AddParsedSubObject(pocL2)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL3 = __BuildControlLBRPocL3Exam()
        parser.AddParsedSubObject(pocL3)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL4 = __BuildControlLBRPocL4Exam()
        parser.AddParsedSubObject(pocL4)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL5 = __BuildControlLBRPocL5Exam()
        parser.AddParsedSubObject(pocL5)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL6 = __BuildControlLBRPocL6Exam()
        parser.AddParsedSubObject(pocL6)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL7 = __BuildControlLBRPocL7Exam()
        parser.AddParsedSubObject(pocL7)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL8 = __BuildControlLBRPocL8Exam()
        parser.AddParsedSubObject(pocL8)
        ' A longer resource block (377) separates the two rows. For the table to stay well formed
        ' it must close L8's cell and the Poc row, then open the Rec row and its first cell,
        ' because Rec R8 is appended directly after it.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18307, 377, True))
        ' The Rec row repeats the Poc pattern exactly: R8 to R1, a resource block, then L1 to L8,
        ' with the same inline separators between neighbours.
        recR8 = __BuildControlLBRRecR8Exam()
        parser.AddParsedSubObject(recR8)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR7 = __BuildControlLBRRecR7Exam()
        parser.AddParsedSubObject(recR7)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR6 = __BuildControlLBRRecR6Exam()
        parser.AddParsedSubObject(recR6)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR5 = __BuildControlLBRRecR5Exam()
        parser.AddParsedSubObject(recR5)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR4 = __BuildControlLBRRecR4Exam()
        parser.AddParsedSubObject(recR4)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR3 = __BuildControlLBRRecR3Exam()
        parser.AddParsedSubObject(recR3)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR2 = __BuildControlLBRRecR2Exam()
        parser.AddParsedSubObject(recR2)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR1 = __BuildControlLBRRecR1Exam()
        parser.AddParsedSubObject(recR1)
        ' Mirrors the block after Poc R1: same length argument, different offset. It must again
        ' end inside an open cell for L1.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18684, 265, True))
        recL1 = __BuildControlLBRRecL1Exam()
        parser.AddParsedSubObject(recL1)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL2 = __BuildControlLBRRecL2Exam()
        parser.AddParsedSubObject(recL2)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL3 = __BuildControlLBRRecL3Exam()
        parser.AddParsedSubObject(recL3)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL4 = __BuildControlLBRRecL4Exam()
        parser.AddParsedSubObject(recL4)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL5 = __BuildControlLBRRecL5Exam()
        parser.AddParsedSubObject(recL5)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL6 = __BuildControlLBRRecL6Exam()
        parser.AddParsedSubObject(recL6)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL7 = __BuildControlLBRRecL7Exam()
        parser.AddParsedSubObject(recL7)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        ' L8 is the last label, so no separator follows it. The next literal closes the structure
        ' instead.
        recL8 = __BuildControlLBRRecL8Exam()
        parser.AddParsedSubObject(recL8)
        ' Closes L8's cell, the row, the table, and the inner div opened by the first literal. The
        ' outer div's own end tag comes from its rendering as an HtmlGenericControl, not from this
        ' string.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </div>" & vbCrLf & "                                    "))
        ' Returns the filled div without attaching it to any parent. The caller must add it to the
        ' tree for it to render.
        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the image for the Upperpalatal right chart, stores it in its page field and returns
    ''' it unparented. Where it sits in the tree is up to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlimgUpperpalatalRgtExam() As System.Web.UI.HtmlControls.HtmlImage
        ' HtmlImage renders an img element. Because it has no closing tag, nothing is appended to
        ' it as a child.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlImage = New System.Web.UI.HtmlControls.HtmlImage()
        ' The field is set before any attribute, so the same object is reachable through
        ' imgUpperpalatalRgtExam however the rest of setup goes.
        imgUpperpalatalRgtExam = ctrl
        ' Height and width of 100% make the image fill its containing box. The z-index takes
        ' effect only on a positioned element, and this style sets no position.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 100%; width: 100%; z-index: 24;")
        ' The server ID equals the field name, matching the convention every builder in this set
        ' follows.
        ctrl.ID = "imgUpperpalatalRgtExam"
        ctrl.Src = ""
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the label for the UPR chart's Poc R8 cell and returns it for the caller to append
    ''' between its own cell markup. The label gets no text, attributes or children here, so
    ''' anything it shows must be set later through UPRPocR8Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR8Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' HtmlGenericControl with tag name "label" renders a label element. Its content is
        ' reachable through InnerText or InnerHtml, which it inherits from HtmlContainerControl.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Storing the instance in the field lets page code fill this label after the tree is
        ' built. A second call would point the field at the newer label.
        UPRPocR8Exam = ctrl
        ' IDs must be unique among the children of a naming container. Every builder in this set
        ' uses a distinct ID string equal to its field name.
        ctrl.ID = "UPRPocR8Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Poc R7 follows the same pattern as R8: new label, stored in UPRPocR7Exam, matching ID,
    ''' returned with no parent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR7Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocR7Exam = ctrl
        ctrl.ID = "UPRPocR7Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Each call makes a fresh label. Calling this again repoints UPRPocR6Exam, while any earlier
    ''' instance already in the tree stays where it was.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR6Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocR6Exam = ctrl
        ctrl.ID = "UPRPocR6Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The builder suffix, field name and server ID all read UPRPocR5Exam. Renaming one without the
    ''' others breaks either field access or ID lookups.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocR5Exam = ctrl
        ctrl.ID = "UPRPocR5Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The label is returned unattached. Until the caller adds it to a parent it has no naming
    ''' container and does not render.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocR4Exam = ctrl
        ctrl.ID = "UPRPocR4Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The Poc R3 label is built the same way. Its ID string is the only value that tells it apart
    ''' at render time from the other labels in this set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocR3Exam = ctrl
        ctrl.ID = "UPRPocR3Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Nothing here checks whether UPRPocR2Exam is already set. The assignment simply overwrites
    ''' whatever the field held.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocR2Exam = ctrl
        ctrl.ID = "UPRPocR2Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' R1 is the last of the right-side Poc builders. Their order, R8 down to R1, mirrors the order
    ''' in which the lower buccal method appends its own R labels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocR1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocR1Exam = ctrl
        ctrl.ID = "UPRPocR1Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' L1 begins the left-side Poc builders, which run upward from L1 to L8. This mirrors how left
    ''' labels follow right ones inside a chart row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocL1Exam = ctrl
        ctrl.ID = "UPRPocL1Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' An empty label for Poc L2. Any text it displays has to be set later through UPRPocL2Exam,
    ''' because this method gives it none.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocL2Exam = ctrl
        ctrl.ID = "UPRPocL2Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same shape as every other label builder here: create, store in UPRPocL3Exam, set the ID,
    ''' return.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocL3Exam = ctrl
        ctrl.ID = "UPRPocL3Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The returned object and UPRPocL4Exam are the same reference, so changes made through either
    ''' one show up in the rendered label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocL4Exam = ctrl
        ctrl.ID = "UPRPocL4Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Poc L5 label. It has no style or attributes, so its look comes entirely from the
    ''' markup and styles around it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocL5Exam = ctrl
        ctrl.ID = "UPRPocL5Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The label for Poc L6 carries ID UPRPocL6Exam. That ID must stay unique among the other
    ''' labels of this chart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL6Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocL6Exam = ctrl
        ctrl.ID = "UPRPocL6Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Poc L7 is built in the same create, store, name, return sequence; none of these steps
    ''' depends on another control existing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL7Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocL7Exam = ctrl
        ctrl.ID = "UPRPocL7Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' L8 is the last Poc builder. Together these methods supply sixteen Poc labels, eight on each
    ''' side.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRPocL8Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRPocL8Exam = ctrl
        ctrl.ID = "UPRPocL8Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The Rec builders start here. They keep the Poc order, R8 down to R1 and then L1 up to L8,
    ''' and each differs only in its field and ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR8Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' A label element once more, so Rec cells render the same kind of element as Poc cells.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Assigning UPRRecR8Exam is the only side effect; nothing else on the page is touched.
        UPRRecR8Exam = ctrl
        ctrl.ID = "UPRRecR8Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Rec R7 label. Like its neighbours it is returned unparented and starts empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR7Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecR7Exam = ctrl
        ctrl.ID = "UPRRecR7Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Rec R6: a second call would leave UPRRecR6Exam pointing at the newer instance, not at one
    ''' already in the tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR6Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecR6Exam = ctrl
        ctrl.ID = "UPRRecR6Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ID and field for Rec R5 share the string UPRRecR5Exam, so lookups by ID and field access
    ''' reach the same label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecR5Exam = ctrl
        ctrl.ID = "UPRRecR5Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Rec R4 is built with no content. Whatever it shows is written through UPRRecR4Exam after
    ''' construction.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecR4Exam = ctrl
        ctrl.ID = "UPRRecR4Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The same create, store, name, return steps as the other builders, for Rec R3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecR3Exam = ctrl
        ctrl.ID = "UPRRecR3Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The Rec R2 label has no attributes. Only its ID sets it apart in the rendered output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecR2Exam = ctrl
        ctrl.ID = "UPRRecR2Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' R1 closes the right-side Rec builders before the left side starts at L1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecR1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecR1Exam = ctrl
        ctrl.ID = "UPRRecR1Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' L1 opens the left-side Rec builders, ascending to L8 as on the Poc side.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecL1Exam = ctrl
        ctrl.ID = "UPRRecL1Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Rec L2 label and stores it in UPRRecL2Exam so page code can reach it later.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecL2Exam = ctrl
        ctrl.ID = "UPRRecL2Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Rec L3 follows the usual pattern: an empty label, returned without a parent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecL3Exam = ctrl
        ctrl.ID = "UPRRecL3Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' UPRRecL4Exam and the returned object are one reference, so setting text through the field
    ''' changes this label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecL4Exam = ctrl
        ctrl.ID = "UPRRecL4Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Rec L5: the ID string must stay unique among the chart's labels for lookups to find the
    ''' right one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecL5Exam = ctrl
        ctrl.ID = "UPRRecL5Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Rec L6 is built in the same order of steps. No step depends on any other control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL6Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecL6Exam = ctrl
        ctrl.ID = "UPRRecL6Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The Rec L7 label gets no style, so the surrounding cell markup decides how it looks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL7Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecL7Exam = ctrl
        ctrl.ID = "UPRRecL7Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' L8 is the last Rec builder, completing sixteen Rec labels, eight on each side.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRRecL8Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRRecL8Exam = ctrl
        ctrl.ID = "UPRRecL8Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The Mob builders start here, with the same shape as the Poc and Rec ones. Each makes an
    ''' empty label element, stores it in its field and returns it without a parent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR8Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Like the Poc and Rec labels, Mob cells render label elements with no initial content.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field assignment is what lets page code fill UPRMobR8Exam after the tree is built.
        UPRMobR8Exam = ctrl
        ctrl.ID = "UPRMobR8Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Mob R7: a fresh instance on every call, with the field pointing at the latest one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR7Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobR7Exam = ctrl
        ctrl.ID = "UPRMobR7Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds Mob R6. Its ID UPRMobR6Exam matches the field, following the rule every builder here
    ''' keeps.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR6Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobR6Exam = ctrl
        ctrl.ID = "UPRMobR6Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The Mob R5 label is returned unattached; it renders only after the caller adds it to a
    ''' parent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobR5Exam = ctrl
        ctrl.ID = "UPRMobR5Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Mob R4 has no attributes or text of its own when it leaves this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobR4Exam = ctrl
        ctrl.ID = "UPRMobR4Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same steps as the other Mob builders, for R3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobR3Exam = ctrl
        ctrl.ID = "UPRMobR3Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds Mob R2 and stores it in UPRMobR2Exam, the field's only assignment in this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobR2Exam = ctrl
        ctrl.ID = "UPRMobR2Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Mob R1 ends the right-side Mob builders; the left side follows from L1 upward.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobR1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobR1Exam = ctrl
        ctrl.ID = "UPRMobR1Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' L1 begins the left-side Mob builders, in ascending order like the Poc and Rec sets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobL1Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobL1Exam = ctrl
        ctrl.ID = "UPRMobL1Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' The Mob L2 label starts empty, and its content must come later through UPRMobL2Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobL2Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobL2Exam = ctrl
        ctrl.ID = "UPRMobL2Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds Mob L3, whose ID UPRMobL3Exam must stay unique among this chart's labels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobL3Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobL3Exam = ctrl
        ctrl.ID = "UPRMobL3Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Mob L4: the returned object and the field are one reference, so edits through either show in
    ''' the output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobL4Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobL4Exam = ctrl
        ctrl.ID = "UPRMobL4Exam"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds Mob L5. Its only side effect, like every builder in this set, is setting its own
    ''' field, here UPRMobL5Exam.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUPRMobL5Exam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        UPRMobL5Exam = ctrl
        ctrl.ID = "UPRMobL5Exam"
        Return ctrl
    End Function

End Class
End Namespace
