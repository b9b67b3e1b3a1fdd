Namespace ASP
Partial Public Class emr_dentalorderingsummary_aspx
    Inherits Global.EMR_DentalOrderingSummary

    '''<summary>
    '''Control __BuildControlUBRPocL7.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRPocL7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Creates the label for the second-to-last cell of the Poc run in the right upper buccal
        ' container. The container inserts the returned object itself, so this method never
        ' attaches it to a parent.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' HtmlGenericControl takes its tag name from the constructor argument. Passing "label"
        ' makes it render as a label element instead of a span or div.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field is assigned before the ID is set and before the return. UBRPocL7 and the
        ' element in the container are therefore the same instance, so page code that sets text or
        ' attributes through the field changes what this cell renders.
        Me.UBRPocL7 = __ctrl
        ' The ID equals the field name. Server-side lookups by ID and the rendered id attribute
        ' both derive from it, so script or styles that target this element depend on this exact
        ' string.
        Me.UBRPocL7.ID = "UBRPocL7"

        ' The caller gets the instance already held in UBRPocL7. Calling the method a second time
        ' would replace the field with a fresh control and leave the first one orphaned.
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRPocL8.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRPocL8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Creates the label for the last cell of the Poc run. In the container it is followed by a
        ' resource-based literal, not by the plain cell separator.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The page field and the returned control are one object. Any value page code assigns
        ' through UBRPocL8 appears in the final Poc cell.
        Me.UBRPocL8 = __ctrl
        ' The rendered id comes from this ID. Keep it identical to the field name so lookups by ID
        ' and direct field access stay aligned.
        Me.UBRPocL8.ID = "UBRPocL8"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecR8.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecR8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Creates the label for the first cell of the Rec run. The container adds it right after
        ' the resource slice that starts at offset 28967, so it begins the second group of sixteen
        ' labels.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Storing the instance before returning means UBRRecR8 is usable as soon as the container
        ' has been built, and it refers to the rendered element.
        Me.UBRRecR8 = __ctrl
        Me.UBRRecR8.ID = "UBRRecR8"

        ' Returned unattached; the container's AddParsedSubObject call is what places it in the
        ' control tree.
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecR7.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecR7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the second label of the Rec run. The container follows it with a literal that
        ' closes its td and opens the next one.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Field and return value share one instance. Text set through UBRRecR7 lands in the second
        ' Rec cell.
        Me.UBRRecR7 = __ctrl
        Me.UBRRecR7.ID = "UBRRecR7"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecR6.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecR6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the third Rec label and stores it in UBRRecR6. The container consumes the return
        ' value exactly once, in the order in which the cells render.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Keeping the field in sync with the returned object lets page code write into this cell
        ' without searching the control tree.
        Me.UBRRecR6 = __ctrl
        Me.UBRRecR6.ID = "UBRRecR6"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecR5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecR5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the fourth Rec label. As with its neighbours, its column position is set only by
        ' where the container calls this method, not by anything inside it.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The same object is kept in UBRRecR5 and handed back to the caller.
        Me.UBRRecR5 = __ctrl
        Me.UBRRecR5.ID = "UBRRecR5"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecR4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecR4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the fifth Rec label. Swapping its call with another builder in the container
        ' would swap which cell the value appears in.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.UBRRecR4 = __ctrl
        ' The ID string is the only per-label setting; tag, attributes and content are left to
        ' page code or to the surrounding markup.
        Me.UBRRecR4.ID = "UBRRecR4"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecR3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecR3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the sixth Rec label for the right-hand side of the Rec run.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The assignment makes UBRRecR3 reference the element that is rendered in the sixth Rec
        ' cell.
        Me.UBRRecR3 = __ctrl
        Me.UBRRecR3.ID = "UBRRecR3"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecR2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecR2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the seventh Rec label. In the container it sits between two plain cell-separator
        ' literals.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' UBRRecR2 and the returned control are one instance, so either reference can be used to
        ' change this cell.
        Me.UBRRecR2 = __ctrl
        Me.UBRRecR2.ID = "UBRRecR2"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecR1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecR1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the eighth and last label of the right half of the Rec run. After it the
        ' container inserts the resource slice at offset 29344, not a plain separator.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Any value written through UBRRecR1 shows in the cell just before the resource slice that
        ' divides the right half of the Rec run from the left half.
        Me.UBRRecR1 = __ctrl
        Me.UBRRecR1.ID = "UBRRecR1"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecL1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecL1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the first label of the left half of the Rec run. It directly follows the resource
        ' slice at offset 29344, length 265.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field gives page code direct access to this label after the container has added it.
        Me.UBRRecL1 = __ctrl
        Me.UBRRecL1.ID = "UBRRecL1"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecL2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecL2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the second label of the left half of the Rec run. Left-side labels are built in
        ' ascending order, L1 to L8, while the right-side labels before them run R8 down to R1.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' UBRRecL2 and the control placed in the container are the same object.
        Me.UBRRecL2 = __ctrl
        Me.UBRRecL2.ID = "UBRRecL2"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecL3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecL3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the third left-side Rec label; its position comes only from the container's call
        ' order.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The stored field lets page code fill this cell without a FindControl lookup by ID.
        Me.UBRRecL3 = __ctrl
        Me.UBRRecL3.ID = "UBRRecL3"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecL4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecL4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the fourth left-side Rec label, which the container surrounds with plain
        ' cell-separator literals on both sides.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.UBRRecL4 = __ctrl
        ' The rendered id of this label comes from this string. Markup or script selecting it has
        ' to use the same value.
        Me.UBRRecL4.ID = "UBRRecL4"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecL5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecL5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the fifth left-side Rec label and keeps it in UBRRecL5.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The same instance is returned and stored, so page code and the container share it.
        Me.UBRRecL5 = __ctrl
        Me.UBRRecL5.ID = "UBRRecL5"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecL6.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecL6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the sixth left-side Rec label, which is placed before the seventh and eighth.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Assigning the field before setting the ID means the ID is set through the field, on the
        ' object that will be returned.
        Me.UBRRecL6 = __ctrl
        Me.UBRRecL6.ID = "UBRRecL6"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecL7.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecL7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the seventh left-side Rec label, the second-to-last label in the whole container.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' UBRRecL7 references the rendered element in the second-to-last Rec cell.
        Me.UBRRecL7 = __ctrl
        Me.UBRRecL7.ID = "UBRRecL7"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlUBRRecL8.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUBRRecL8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the last label of the container. After it, the container adds only the closing
        ' literal that ends the cell, row, table and inner div.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Values set through UBRRecL8 appear in the final cell, just before the table is closed.
        Me.UBRRecL8 = __ctrl
        Me.UBRRecL8.ID = "UBRRecL8"

        ' The returned control is the last server control added to the right upper buccal
        ' container.
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControldivUpperBuccalRgt.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControldivUpperBuccalRgt() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the right upper buccal container with its whole subtree in one pass. It calls the
        ' image builder first, then thirty-two label builders: Poc R8 to R1, Poc L1 to L8, Rec R8
        ' to R1, Rec L1 to L8, each exactly once. The order of the AddParsedSubObject calls below
        ' is the order in which the markup is rendered.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The field is assigned before any child is added. divUpperBuccalRgt therefore refers to
        ' the same div that receives every child below and that this method returns.
        Me.divUpperBuccalRgt = __ctrl
        Me.divUpperBuccalRgt.ID = "divUpperBuccalRgt"
        ' A width of 49.5% with float left leaves room for another floated element of up to 50.5%
        ' on the same line. Widening this can push a following float onto a new line.
        __ctrl.Attributes("style") = "width: 49.5%; float: left;"

        ' Children are added through IParserAccessor.AddParsedSubObject, which appends each one to
        ' the div's child collection in call order. Static markup and server controls are
        ' interleaved in a single ordered list.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Opens an inner div that is left open here. Only the final literal of this method closes
        ' it, so the two must stay paired if either is edited.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        <div style=""width: 100%; background-position-x: center; background-repeat: no-repeat; background-image: url();"">" & vbCrLf & "                                            "))

        ' The image becomes the first server-control child of the container, inside the inner div
        ' and before any table markup.
        Dim ctrlimgUpperBuccalRgt As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlimgUpperBuccalRgt()

        parser.AddParsedSubObject(ctrlimgUpperBuccalRgt)

        ' CreateResourceBasedLiteralControl takes an offset, a length and an ASCII-only flag, and
        ' returns a literal read from that slice of the page's string resource. The separators and
        ' the closing literal below assume a table, row and cell are already open, so they must
        ' begin in this slice, between the image and the first label.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26597, 2105, True))

        ' The first label of the Poc run is built and added at once. Reordering these builder
        ' calls moves values between columns.
        Dim ctrlUBRPocR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocR8()

        parser.AddParsedSubObject(ctrlUBRPocR8)

        ' Closes the current td and opens the next, so every label in a run of eight sits in its
        ' own cell. Each run of eight labels has seven of these separators between its members.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        ' The second Poc label goes into the cell opened by the separator just added.
        Dim ctrlUBRPocR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocR7()

        parser.AddParsedSubObject(ctrlUBRPocR7)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRPocR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocR6()

        parser.AddParsedSubObject(ctrlUBRPocR6)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        ' Right-side labels are added from R8 down to R1 before any left-side label.
        Dim ctrlUBRPocR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocR5()

        parser.AddParsedSubObject(ctrlUBRPocR5)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRPocR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocR4()

        parser.AddParsedSubObject(ctrlUBRPocR4)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        ' The sixth Poc label follows the same pattern: build, add, then a separator.
        Dim ctrlUBRPocR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocR3()

        parser.AddParsedSubObject(ctrlUBRPocR3)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRPocR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocR2()

        parser.AddParsedSubObject(ctrlUBRPocR2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        ' The last right-side Poc label. Unlike the labels before it, it is followed by a resource
        ' slice and not by the plain separator.
        Dim ctrlUBRPocR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocR1()

        parser.AddParsedSubObject(ctrlUBRPocR1)

        ' Resource slice between the right and left halves of the Poc run. The offsets are
        ' contiguous: 26597 + 2105 = 28702, so this slice starts exactly where the first one
        ' ended, and 28702 + 265 = 28967 is where the next one begins.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28702, 265, True))

        ' Left-side Poc labels start at L1 and rise to L8, the reverse of the descending
        ' right-side order.
        Dim ctrlUBRPocL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocL1()

        parser.AddParsedSubObject(ctrlUBRPocL1)

        ' The same cell separator is used inside the left half as inside the right half.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRPocL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocL2()

        parser.AddParsedSubObject(ctrlUBRPocL2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRPocL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocL3()

        parser.AddParsedSubObject(ctrlUBRPocL3)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRPocL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocL4()

        parser.AddParsedSubObject(ctrlUBRPocL4)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        ' The fifth left-side Poc label, placed between two plain separators.
        Dim ctrlUBRPocL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocL5()

        parser.AddParsedSubObject(ctrlUBRPocL5)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRPocL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocL6()

        parser.AddParsedSubObject(ctrlUBRPocL6)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRPocL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocL7()

        parser.AddParsedSubObject(ctrlUBRPocL7)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        ' The last Poc label; after it the container switches from the Poc run to the Rec run.
        Dim ctrlUBRPocL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRPocL8()

        parser.AddParsedSubObject(ctrlUBRPocL8)

        ' Resource slice between the end of the Poc run and the start of the Rec run. Worked:
        ' 28967 + 377 = 29344, which is the offset of the slice used later between RecR1 and
        ' RecL1, so the three slices between labels read one continuous stretch of the resource.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28967, 377, True))

        ' The Rec run starts with R8, mirroring the Poc run, so the two runs have the same column
        ' order.
        Dim ctrlUBRRecR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecR8()

        parser.AddParsedSubObject(ctrlUBRRecR8)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecR7()

        parser.AddParsedSubObject(ctrlUBRRecR7)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecR6()

        parser.AddParsedSubObject(ctrlUBRRecR6)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecR5()

        parser.AddParsedSubObject(ctrlUBRRecR5)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecR4()

        parser.AddParsedSubObject(ctrlUBRRecR4)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecR3()

        parser.AddParsedSubObject(ctrlUBRRecR3)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecR2()

        parser.AddParsedSubObject(ctrlUBRRecR2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        ' The last right-side Rec label; a resource slice follows it instead of a plain separator.
        Dim ctrlUBRRecR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecR1()

        parser.AddParsedSubObject(ctrlUBRRecR1)

        ' This slice has the same length, 265, as the one between PocR1 and PocL1. The Poc and Rec
        ' runs are split between their halves in the same way.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29344, 265, True))

        ' The left half of the Rec run again rises from L1 to L8.
        Dim ctrlUBRRecL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecL1()

        parser.AddParsedSubObject(ctrlUBRRecL1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecL2()

        parser.AddParsedSubObject(ctrlUBRRecL2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecL3()

        parser.AddParsedSubObject(ctrlUBRRecL3)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecL4()

        parser.AddParsedSubObject(ctrlUBRRecL4)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecL5()

        parser.AddParsedSubObject(ctrlUBRRecL5)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecL6()

        parser.AddParsedSubObject(ctrlUBRRecL6)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        Dim ctrlUBRRecL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecL7()

        parser.AddParsedSubObject(ctrlUBRRecL7)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))

        ' The last label added to the container.
        Dim ctrlUBRRecL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUBRRecL8()

        parser.AddParsedSubObject(ctrlUBRRecL8)

        ' Closes the last open cell, the row, the table and the inner div opened at the start. Any
        ' child added after this call would render outside the table but still inside
        ' divUpperBuccalRgt.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </div>" & vbCrLf & "                                    "))

        ' The caller receives the fully populated div, the same object held in divUpperBuccalRgt.
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlimgLowerBuccalRgt.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlimgLowerBuccalRgt() As Global.System.Web.UI.HtmlControls.HtmlImage

        ' Builds the image for the right lower buccal chart. HtmlImage needs no tag argument
        ' because it always renders an img element.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage
        ' Storing the instance first lets page code reach the image through imgLowerBuccalRgt to
        ' set its source after construction.
        Me.imgLowerBuccalRgt = __ctrl
        ' Height and width of 100% stretch the image to its container in both directions. The
        ' z-index value only takes effect if CSS elsewhere positions this element.
        __ctrl.Attributes("style") = "height: 100%; width: 100%; z-index: 24;"
        Me.imgLowerBuccalRgt.ID = "imgLowerBuccalRgt"
        ' Src and the data-url attribute are both assigned at build time. Page code that supplies
        ' the real picture must assign them afterwards, through the field.
        Me.imgLowerBuccalRgt.Src = ""
        ' data-url is a custom attribute. Attributes writes it into the rendered tag unchanged,
        ' and no server-side code here interprets it.
        __ctrl.Attributes("data-url") = ""

        ' Returned unattached; whichever container uses it decides where the image sits in the
        ' tree.
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocR8.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocR8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the first right-side Poc label of the lower buccal set. It follows the same
        ' build, store, set ID and return pattern as the upper labels.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field and the returned control are one instance, so values written through LBRPocR8
        ' appear wherever the caller places it.
        Me.LBRPocR8 = __ctrl
        Me.LBRPocR8.ID = "LBRPocR8"

        ' This method does not add the label to any parent; its position depends entirely on the
        ' caller.
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocR7.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocR7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocR7 label with the "label" tag and its matching ID.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The assignment makes the field usable by page code as soon as this method has run.
        Me.LBRPocR7 = __ctrl
        Me.LBRPocR7.ID = "LBRPocR7"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocR6.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocR6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocR6 label; nothing but its ID separates it from its siblings.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' LBRPocR6 refers to the same object that is handed to the caller.
        Me.LBRPocR6 = __ctrl
        Me.LBRPocR6.ID = "LBRPocR6"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocR5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocR5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocR5 label. The tag and ID are the only settings applied.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LBRPocR5 = __ctrl
        ' The ID equals the field name, so lookups by ID and direct field access find the same
        ' element.
        Me.LBRPocR5.ID = "LBRPocR5"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocR4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocR4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocR4 label and stores it in its page field.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Assigning before the ID is set means the ID change goes through the field onto the
        ' returned object.
        Me.LBRPocR4 = __ctrl
        Me.LBRPocR4.ID = "LBRPocR4"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocR3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocR3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocR3 label; each call produces a new instance and overwrites the field.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' LBRPocR3 and the return value share one instance.
        Me.LBRPocR3 = __ctrl
        Me.LBRPocR3.ID = "LBRPocR3"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocR2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocR2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocR2 label with its matching ID.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Page code reaches this cell's element through LBRPocR2, without searching the tree.
        Me.LBRPocR2 = __ctrl
        Me.LBRPocR2.ID = "LBRPocR2"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocR1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocR1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocR1 label, the last of the right-side lower Poc labels by name.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field is the page's handle to the rendered label.
        Me.LBRPocR1 = __ctrl
        Me.LBRPocR1.ID = "LBRPocR1"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocL1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocL1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocL1 label, the first of the left-side lower Poc labels by name.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Storing the instance keeps the field and the rendered element identical.
        Me.LBRPocL1 = __ctrl
        Me.LBRPocL1.ID = "LBRPocL1"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocL2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocL2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocL2 label; its tag is fixed to "label" at construction.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' LBRPocL2 references the returned object.
        Me.LBRPocL2 = __ctrl
        Me.LBRPocL2.ID = "LBRPocL2"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocL3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocL3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocL3 label and assigns its ID.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LBRPocL3 = __ctrl
        ' The rendered id of this label derives from this string.
        Me.LBRPocL3.ID = "LBRPocL3"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocL4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocL4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocL4 label for the left side of the lower Poc set.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The same instance is stored and returned.
        Me.LBRPocL4 = __ctrl
        Me.LBRPocL4.ID = "LBRPocL4"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocL5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocL5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocL5 label, matching the tag and ID pattern of the other lower labels.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Page code that fills this label reads it through LBRPocL5.
        Me.LBRPocL5 = __ctrl
        Me.LBRPocL5.ID = "LBRPocL5"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocL6.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocL6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocL6 label with the "label" tag.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' LBRPocL6 and the caller's reference point to one object.
        Me.LBRPocL6 = __ctrl
        Me.LBRPocL6.ID = "LBRPocL6"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocL7.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocL7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocL7 label and stores it before setting the ID.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LBRPocL7 = __ctrl
        ' The ID matches the field name; keep them equal when renaming.
        Me.LBRPocL7.ID = "LBRPocL7"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRPocL8.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRPocL8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRPocL8 label, the last of the lower Poc labels by name.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Writing through LBRPocL8 changes the element the caller places.
        Me.LBRPocL8 = __ctrl
        Me.LBRPocL8.ID = "LBRPocL8"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecR8.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecR8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecR8 label, the first of the lower Rec labels by name.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field and the return value are one instance, so page code can fill it directly.
        Me.LBRRecR8 = __ctrl
        Me.LBRRecR8.ID = "LBRRecR8"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecR7.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecR7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecR7 label with the "label" tag and matching ID.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' LBRRecR7 holds the same object that is returned.
        Me.LBRRecR7 = __ctrl
        Me.LBRRecR7.ID = "LBRRecR7"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecR6.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecR6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecR6 label; each call replaces the field with a new control.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The stored reference is what page code uses to set this label's content.
        Me.LBRRecR6 = __ctrl
        Me.LBRRecR6.ID = "LBRRecR6"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecR5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecR5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecR5 label and assigns its ID.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' LBRRecR5 and the returned control share one instance.
        Me.LBRRecR5 = __ctrl
        Me.LBRRecR5.ID = "LBRRecR5"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecR4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecR4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecR4 label for the right side of the lower Rec set.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field assignment comes before the ID is set, so the ID is applied through it.
        Me.LBRRecR4 = __ctrl
        Me.LBRRecR4.ID = "LBRRecR4"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecR3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecR3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecR3 label, matching its siblings except for the ID.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Page code accesses this element through LBRRecR3.
        Me.LBRRecR3 = __ctrl
        Me.LBRRecR3.ID = "LBRRecR3"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecR2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecR2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecR2 label with its matching ID.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' LBRRecR2 refers to the same object that is returned.
        Me.LBRRecR2 = __ctrl
        Me.LBRRecR2.ID = "LBRRecR2"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecR1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecR1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecR1 label, the last of the right-side lower Rec labels by name.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Storing the instance keeps the field aligned with the rendered element.
        Me.LBRRecR1 = __ctrl
        Me.LBRRecR1.ID = "LBRRecR1"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecL1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecL1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecL1 label, the first of the left-side lower Rec labels by name.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' LBRRecL1 and the return value are the same control.
        Me.LBRRecL1 = __ctrl
        Me.LBRRecL1.ID = "LBRRecL1"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecL2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecL2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecL2 label and sets its ID to the field name.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Page code writes to this label through LBRRecL2.
        Me.LBRRecL2 = __ctrl
        Me.LBRRecL2.ID = "LBRRecL2"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecL3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecL3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecL3 label with the "label" tag.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field references the instance that is handed to the caller.
        Me.LBRRecL3 = __ctrl
        Me.LBRRecL3.ID = "LBRRecL3"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecL4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecL4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecL4 label, stored before its ID is assigned.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' LBRRecL4 and the returned control are one object.
        Me.LBRRecL4 = __ctrl
        Me.LBRRecL4.ID = "LBRRecL4"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLBRRecL5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLBRRecL5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the LBRRecL5 label; like every label builder here, it returns the control
        ' unattached.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Values set through LBRRecL5 appear in whichever cell the caller places this label.
        Me.LBRRecL5 = __ctrl
        Me.LBRRecL5.ID = "LBRRecL5"

        ' The caller decides the label's position in the tree; this method only creates, stores
        ' and names it.
        Return __ctrl

    End Function

End Class
End Namespace
