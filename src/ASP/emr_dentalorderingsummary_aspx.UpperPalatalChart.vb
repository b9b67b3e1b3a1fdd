Option Strict Off
Option Explicit On

Namespace ASP
Partial Public Class emr_dentalorderingsummary_aspx
    Inherits Global.EMR_DentalOrderingSummary

    '''<summary>
    '''__BuildControlUPRMobL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUPRMobL5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Returns a new, empty label for one cell of the right-hand panel. Each call creates a
        ' fresh instance, so a second call would leave the page field pointing at the newer label
        ' rather than the one already placed.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' An HtmlGenericControl built with the tag name "label" renders as <label id="...">. No
        ' text or attributes are set here, so the label is empty until page code fills InnerText
        ' or InnerHtml.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Storing the instance in the page field lets the page's other methods reach this cell
        ' directly, with no FindControl lookup. The field and the tree entry are one object, so
        ' text written through the field appears in the placed cell.
        Me.UPRMobL5 = ctrl
        ' FindControl matches on this ID, and the rendered id is built from it. If two controls in
        ' the same naming container share an ID, ASP.NET raises an error at runtime, so the ID
        ' must stay unique there.
        ctrl.ID = "UPRMobL5"
        ' The label has no parent yet. The panel builder divUpperpalatalRgt adds it in its place,
        ' and it renders only once it is in the page's control tree.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlUPRMobL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUPRMobL6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Works the same way as the UPRMobL5 builder: it creates one label, binds it to its field,
        ' names it and returns it. The panel builder then inserts it at its cell position.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Assigning another control to UPRMobL6 later would not move or replace the label already
        ' inserted. The panel keeps whichever instance this method returned.
        Me.UPRMobL6 = ctrl
        ' The field name and the ID are set separately. Renaming one does not rename the other,
        ' and any name lookup or client-side selector follows the ID string.
        ctrl.ID = "UPRMobL6"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlUPRMobL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUPRMobL7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the label that the panel builder inserts straight after UPRMobL6, as the seventh
        ' left-side cell of the third group of sixteen labels.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Writing UPRMobL7.InnerText HTML-encodes the value, while InnerHtml writes it unencoded.
        ' Either one replaces the label's content in the cell where it was placed.
        Me.UPRMobL7 = ctrl
        ' The rendered id can gain a prefix from an enclosing naming container, depending on
        ' ClientIDMode. Script that looks up the element by id may therefore need the control's
        ' ClientID rather than this literal.
        ctrl.ID = "UPRMobL7"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlUPRMobL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUPRMobL8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the label for the panel's final cell. In divUpperpalatalRgt, the literal after it
        ' closes this cell, the row, the table and the inner div.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Setting the field before returning means the page can use UPRMobL8 as soon as the panel
        ' builder has run. The panel builder calls this builder last among all its labels.
        Me.UPRMobL8 = ctrl
        ' Like every label in the panel, this one is told apart from the others only by its ID. No
        ' tag, style or class distinguishes it.
        ctrl.ID = "UPRMobL8"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControldivUpperpalatalRgt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControldivUpperpalatalRgt() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the right-hand panel div. Its children, in order, are a literal opening an inner
        ' div, an image, and then forty-eight labels joined by markup. The labels come in three
        ' groups of sixteen: UPRPoc, UPRRec and UPRMob. Each group runs R8 down to R1 and then L1
        ' up to L8.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' A div made through HtmlGenericControl keeps its tag name and renders its children
        ' inside. All of its content comes from the AddParsedSubObject calls below; no inner text
        ' is set.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The page field gives code-behind direct access to the whole panel, without searching the
        ' control tree.
        Me.divUpperpalatalRgt = ctrl
        ctrl.ID = "divUpperpalatalRgt"
        ' A width of 49.5% with float left lets another floated block of the same width sit beside
        ' it on one line. Together they take 49.5% + 49.5% = 99%, leaving 1% of slack before the
        ' second block would wrap.
        ctrl.Attributes("style") = "width: 49.5%; float: left;"
        ' AddParsedSubObject appends each object to the div's Controls collection in call order,
        ' and that order is the render order. The cast succeeds because Control implements
        ' IParserAccessor.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        ' Opens an inner div that wraps the image and the table. Its matching </div> appears only
        ' in the last literal, so the panel's HTML is balanced only when every chunk in between is
        ' emitted in exactly this sequence.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <div style=""margin-top: 15px; width: 100%; background-position-x: center; background-repeat: no-repeat;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlImage
        ' Takes the image from its builder and places it first inside the inner div, ahead of all
        ' table markup.
        ctrl1 = Me.__BuildControlimgUpperpalatalRgt
        parser.AddParsedSubObject(ctrl1)
        ' Inserts a block of static markup held in the page's resource instead of an inline
        ' string. The literal after UPRPocR8 begins with </td>, so this block must leave a table
        ' cell open for that label.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32627, 2113, true))
        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' UPRPocR8 is the first label in document order. Within each group the right-side labels
        ' run from R8 down to R1.
        ctrl2 = Me.__BuildControlUPRPocR8
        parser.AddParsedSubObject(ctrl2)
        ' This separator is repeated between neighbouring labels. It closes one cell and opens the
        ' next, so each label sits alone in its own <td>. The carriage return, line feed and
        ' spaces only shape the emitted source.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' R7 follows R8. Reordering these calls changes which cell each label occupies, because
        ' position in the Controls collection alone decides placement.
        ctrl3 = Me.__BuildControlUPRPocR7
        parser.AddParsedSubObject(ctrl3)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl4 = Me.__BuildControlUPRPocR6
        parser.AddParsedSubObject(ctrl4)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl5 = Me.__BuildControlUPRPocR5
        parser.AddParsedSubObject(ctrl5)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl6 = Me.__BuildControlUPRPocR4
        parser.AddParsedSubObject(ctrl6)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl7 = Me.__BuildControlUPRPocR3
        parser.AddParsedSubObject(ctrl7)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The second-to-last right-side label of the first group. A plain cell separator still
        ' follows it; only R1 is followed by a different block.
        ctrl8 = Me.__BuildControlUPRPocR2
        parser.AddParsedSubObject(ctrl8)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl9 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' UPRPocR1 ends the right-side run of the first group, so the next chunk is a stored block
        ' rather than the repeated cell separator.
        ctrl9 = Me.__BuildControlUPRPocR1
        parser.AddParsedSubObject(ctrl9)
        ' This stored block sits between R1 and L1, the one place in each group where the
        ' separator differs. It must leave a cell open for UPRPocL1, because the chunk after that
        ' label starts with </td>.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34740, 265, true))
        Dim ctrl10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' From here the order reverses, running L1 up to L8. The two halves of a group therefore
        ' meet at R1 and L1 in the middle.
        ctrl10 = Me.__BuildControlUPRPocL1
        parser.AddParsedSubObject(ctrl10)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl11 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl11 = Me.__BuildControlUPRPocL2
        parser.AddParsedSubObject(ctrl11)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl12 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl12 = Me.__BuildControlUPRPocL3
        parser.AddParsedSubObject(ctrl12)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl13 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl13 = Me.__BuildControlUPRPocL4
        parser.AddParsedSubObject(ctrl13)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl14 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl14 = Me.__BuildControlUPRPocL5
        parser.AddParsedSubObject(ctrl14)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl15 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl15 = Me.__BuildControlUPRPocL6
        parser.AddParsedSubObject(ctrl15)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl16 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Seventh left-side label of the first group. The same separator follows it, so UPRPocL8
        ' also gets its own cell.
        ctrl16 = Me.__BuildControlUPRPocL7
        parser.AddParsedSubObject(ctrl16)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl17 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' UPRPocL8 is the last of the first group's sixteen labels: eight right-side and eight
        ' left-side.
        ctrl17 = Me.__BuildControlUPRPocL8
        parser.AddParsedSubObject(ctrl17)
        ' A different stored block marks the boundary between the first and second groups. It too
        ' must leave a cell open, since UPRRecR8 is followed by </td>.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35005, 377, true))
        Dim ctrl18 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The second group repeats the first group's layout with the UPRRec labels: R8 to R1, a
        ' stored block, then L1 to L8.
        ctrl18 = Me.__BuildControlUPRRecR8
        parser.AddParsedSubObject(ctrl18)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl19 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl19 = Me.__BuildControlUPRRecR7
        parser.AddParsedSubObject(ctrl19)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl20 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl20 = Me.__BuildControlUPRRecR6
        parser.AddParsedSubObject(ctrl20)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl21 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl21 = Me.__BuildControlUPRRecR5
        parser.AddParsedSubObject(ctrl21)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl22 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl22 = Me.__BuildControlUPRRecR4
        parser.AddParsedSubObject(ctrl22)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl23 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl23 = Me.__BuildControlUPRRecR3
        parser.AddParsedSubObject(ctrl23)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl24 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl24 = Me.__BuildControlUPRRecR2
        parser.AddParsedSubObject(ctrl24)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl25 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' UPRRecR1 closes the right-side run of the second group. As in the first group, a stored
        ' block follows in place of the cell separator.
        ctrl25 = Me.__BuildControlUPRRecR1
        parser.AddParsedSubObject(ctrl25)
        ' The mid-group block for the second group, in the same position as the one between
        ' UPRPocR1 and UPRPocL1.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35382, 265, true))
        Dim ctrl26 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The left-side run of the second group starts here and rises to UPRRecL8.
        ctrl26 = Me.__BuildControlUPRRecL1
        parser.AddParsedSubObject(ctrl26)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl27 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl27 = Me.__BuildControlUPRRecL2
        parser.AddParsedSubObject(ctrl27)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl28 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl28 = Me.__BuildControlUPRRecL3
        parser.AddParsedSubObject(ctrl28)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl29 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl29 = Me.__BuildControlUPRRecL4
        parser.AddParsedSubObject(ctrl29)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl30 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl30 = Me.__BuildControlUPRRecL5
        parser.AddParsedSubObject(ctrl30)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl31 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl31 = Me.__BuildControlUPRRecL6
        parser.AddParsedSubObject(ctrl31)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl32 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl32 = Me.__BuildControlUPRRecL7
        parser.AddParsedSubObject(ctrl32)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl33 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' UPRRecL8 ends the second group. Thirty-two labels have been appended so far.
        ctrl33 = Me.__BuildControlUPRRecL8
        parser.AddParsedSubObject(ctrl33)
        ' The boundary block between the UPRRec and UPRMob groups. The same open-cell requirement
        ' applies before UPRMobR8.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35647, 377, true))
        Dim ctrl34 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The third group, UPRMob, follows the same R8-to-R1 then L1-to-L8 order. Its last four
        ' labels come from the UPRMobL5 to UPRMobL8 builders above.
        ctrl34 = Me.__BuildControlUPRMobR8
        parser.AddParsedSubObject(ctrl34)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl35 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl35 = Me.__BuildControlUPRMobR7
        parser.AddParsedSubObject(ctrl35)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl36 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl36 = Me.__BuildControlUPRMobR6
        parser.AddParsedSubObject(ctrl36)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl37 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl37 = Me.__BuildControlUPRMobR5
        parser.AddParsedSubObject(ctrl37)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl38 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl38 = Me.__BuildControlUPRMobR4
        parser.AddParsedSubObject(ctrl38)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl39 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl39 = Me.__BuildControlUPRMobR3
        parser.AddParsedSubObject(ctrl39)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl40 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl40 = Me.__BuildControlUPRMobR2
        parser.AddParsedSubObject(ctrl40)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl41 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' UPRMobR1 closes the right-side run of the third group.
        ctrl41 = Me.__BuildControlUPRMobR1
        parser.AddParsedSubObject(ctrl41)
        ' The mid-group block for the third group, between UPRMobR1 and UPRMobL1.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36024, 265, true))
        Dim ctrl42 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl42 = Me.__BuildControlUPRMobL1
        parser.AddParsedSubObject(ctrl42)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl43 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl43 = Me.__BuildControlUPRMobL2
        parser.AddParsedSubObject(ctrl43)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl44 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl44 = Me.__BuildControlUPRMobL3
        parser.AddParsedSubObject(ctrl44)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl45 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl45 = Me.__BuildControlUPRMobL4
        parser.AddParsedSubObject(ctrl45)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl46 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' UPRMobL5 comes from the builder defined above, which also stores it in the UPRMobL5
        ' field.
        ctrl46 = Me.__BuildControlUPRMobL5
        parser.AddParsedSubObject(ctrl46)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl47 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl47 = Me.__BuildControlUPRMobL6
        parser.AddParsedSubObject(ctrl47)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl48 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl48 = Me.__BuildControlUPRMobL7
        parser.AddParsedSubObject(ctrl48)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl49 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The forty-eighth and final label. The literal after it is not the usual cell separator.
        ctrl49 = Me.__BuildControlUPRMobL8
        parser.AddParsedSubObject(ctrl49)
        ' This literal closes the last cell, the row, the table and the inner div opened at the
        ' start. Adding or removing a label here also means adding or removing one separator
        ' literal, or the <td> tags fall out of balance.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        ' Returns the finished div with all its children attached. The caller adds it to its own
        ' parent, which puts the panel into the page tree.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlimgUpperLingualRgt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlimgUpperLingualRgt() As Global.System.Web.UI.HtmlControls.HtmlImage
        ' Builds the image control and binds it to imgUpperLingualRgt, so page code can reach the
        ' image through that field.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlImage
        ' HtmlImage renders an <img> element. Its output comes from the properties and the style
        ' string set below.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage()
        Me.imgUpperLingualRgt = ctrl
        ' A height and width of 100% make the image fill its containing box in both directions.
        ' The picture's shape follows the container, not the image's own proportions.
        ctrl.Attributes("style") = "height: 100%; width: 100%; z-index: 24;"
        ' As with the labels, FindControl and the rendered id use this ID. It must not collide
        ' with another control in the same naming container.
        ctrl.ID = "imgUpperLingualRgt"
        ctrl.Src = ""
        ' Returned without a parent. The image appears only after a caller adds it to a control in
        ' the page tree.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the label named LLRPocR8. It follows the same Poc/Rec/Mob and R8-to-L8 naming as
        ' the UPR labels, but belongs to a separate set with its own fields and IDs.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Binding the field here lets page code write this cell's text directly. Nothing is
        ' written now, so the label renders empty.
        Me.LLRPocR8 = ctrl
        ctrl.ID = "LLRPocR8"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Same pattern as LLRPocR8: one empty label tag, bound to its field and named, then
        ' returned for a caller to place.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRPocR7 = ctrl
        ' The ID differs from its neighbour's only in the digit. Copying a builder without
        ' updating both the field and the ID would produce two controls claiming one name.
        ctrl.ID = "LLRPocR7"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRPocR6 label. Each call makes a new element, so the field always refers to
        ' the most recently built one.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Any later change made through LLRPocR6, such as InnerText or Visible, applies to the
        ' instance returned here.
        Me.LLRPocR6 = ctrl
        ctrl.ID = "LLRPocR6"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the LLRPocR5 label. Like the others it carries no text, class or style of its
        ' own.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRPocR5 = ctrl
        ' FindControl("LLRPocR5") on the right naming container finds this instance once it has
        ' been placed.
        ctrl.ID = "LLRPocR5"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the label for LLRPocR4 and returns it without a parent.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Setting Visible to False through this field would drop the label from the rendered
        ' output entirely, not merely hide it with styling.
        Me.LLRPocR4 = ctrl
        ctrl.ID = "LLRPocR4"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRPocR3. The element is a plain label with no for attribute, so it is not tied
        ' to any input.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRPocR3 = ctrl
        ' This ID is the name that server-side lookups and the rendered markup depend on.
        ctrl.ID = "LLRPocR3"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRPocR2 label in the same shape as the other builders.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field gives direct access. Writing InnerHtml puts markup out unencoded, while
        ' InnerText encodes it.
        Me.LLRPocR2 = ctrl
        ctrl.ID = "LLRPocR2"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocR1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRPocR1, the last of the right-side Poc labels in this set.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRPocR1 = ctrl
        ' The ID must stay unique within its naming container, or ASP.NET raises an error when the
        ' page is built.
        ctrl.ID = "LLRPocR1"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRPocL1. Here the left-side labels begin, numbered upward from 1.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Storing the label in LLRPocL1 makes it reachable from page code once a caller has
        ' inserted it.
        Me.LLRPocL1 = ctrl
        ctrl.ID = "LLRPocL1"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRPocL2 label, empty and unplaced.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRPocL2 = ctrl
        ' The digit in the ID matches the field name, and the two are kept consistent by hand, not
        ' derived from each other.
        ctrl.ID = "LLRPocL2"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRPocL3 with the same steps as every other label builder.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' A second call to this method would rebind the field to a new label. The one already in
        ' the tree would then no longer be reachable through LLRPocL3.
        Me.LLRPocL3 = ctrl
        ctrl.ID = "LLRPocL3"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRPocL4 label and returns it for placement.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRPocL4 = ctrl
        ' Both the server-side lookup and the client id start from this value.
        ctrl.ID = "LLRPocL4"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRPocL5. The label renders as an empty element until its text is set.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field and the returned reference point to the same object, so whichever one is used,
        ' the change shows in the same cell.
        Me.LLRPocL5 = ctrl
        ctrl.ID = "LLRPocL5"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRPocL6 label.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRPocL6 = ctrl
        ' As with all these labels, only this ID tells it apart from its siblings in the output.
        ctrl.ID = "LLRPocL6"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRPocL7, the second-to-last Poc label of this set.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Text assigned through LLRPocL7.InnerText is HTML-encoded before it is rendered.
        Me.LLRPocL7 = ctrl
        ctrl.ID = "LLRPocL7"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRPocL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRPocL8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRPocL8, which completes the sixteen Poc labels of this set: R8 to R1, then L1
        ' to L8.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRPocL8 = ctrl
        ' Its name must stay distinct from UPRPocL8. The two sets differ only in their prefix.
        ctrl.ID = "LLRPocL8"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Begins the Rec labels of the LLR set, starting from R8 as the UPR Rec group does.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Binding to LLRRecR8 gives page code a handle to this cell, independent of where the
        ' caller places it.
        Me.LLRRecR8 = ctrl
        ctrl.ID = "LLRRecR8"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRRecR7 label, empty and without a parent.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRRecR7 = ctrl
        ' The ID drives FindControl and the rendered id, so renaming it affects any code or script
        ' that uses the old name.
        ctrl.ID = "LLRRecR7"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRRecR6 in the same way as the Poc labels.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' After this assignment, setting LLRRecR6 to another control would not change what is
        ' rendered. The instance returned here stays in the tree.
        Me.LLRRecR6 = ctrl
        ctrl.ID = "LLRRecR6"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRRecR5 label.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRRecR5 = ctrl
        ' This ID must not repeat within the same naming container.
        ctrl.ID = "LLRRecR5"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRRecR4. Nothing is rendered inside the tag until page code sets content.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The field reference is how the rest of the page reaches this label's InnerText,
        ' InnerHtml and Visible.
        Me.LLRRecR4 = ctrl
        ctrl.ID = "LLRRecR4"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRRecR3 label and hands it back unplaced.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRRecR3 = ctrl
        ' The rendered id may carry a naming-container prefix, so client script should use
        ' ClientID rather than assume this exact string.
        ctrl.ID = "LLRRecR3"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRRecR2 with the shared label pattern.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Writing InnerHtml through this field places markup unencoded in the cell.
        Me.LLRRecR2 = ctrl
        ctrl.ID = "LLRRecR2"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecR1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRRecR1, the last right-side Rec label of this set.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRRecR1 = ctrl
        ' The ID and the field name match here, but only by convention.
        ctrl.ID = "LLRRecR1"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Starts the left-side Rec labels with LLRRecL1.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' The label is reachable through the LLRRecL1 field from the moment this method returns.
        Me.LLRRecL1 = ctrl
        ctrl.ID = "LLRRecL1"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRRecL2 label.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRRecL2 = ctrl
        ' A duplicate of this ID elsewhere in the same naming container would cause a runtime
        ' error when the tree is assembled.
        ctrl.ID = "LLRRecL2"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRRecL3. It is a bare label tag with no attributes beyond its ID.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Each call rebinds this field to a freshly built instance.
        Me.LLRRecL3 = ctrl
        ctrl.ID = "LLRRecL3"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRRecL4 label and returns it for a caller to insert.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRRecL4 = ctrl
        ' Lookups by name and the client-side id both come from this value.
        ctrl.ID = "LLRRecL4"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL5() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRRecL5, empty until page code fills it.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Content set through LLRRecL5 appears in whichever cell the caller inserted this label
        ' into.
        Me.LLRRecL5 = ctrl
        ctrl.ID = "LLRRecL5"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRRecL6 label.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRRecL6 = ctrl
        ' Keep this ID unique and in step with the field if the builder is copied.
        ctrl.ID = "LLRRecL6"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRRecL7, the second-to-last Rec label of this set.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' InnerText set through this field is encoded on output; InnerHtml is not.
        Me.LLRRecL7 = ctrl
        ctrl.ID = "LLRRecL7"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRRecL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRRecL8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRRecL8, which completes the sixteen Rec labels of the LLR set.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRRecL8 = ctrl
        ' Only the LLR prefix separates this ID from UPRRecL8, so the two must not be confused
        ' when looking controls up by name.
        ctrl.ID = "LLRRecL8"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRMobR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRMobR8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Begins the Mob labels of the LLR set with R8, following the same order as the Poc and
        ' Rec labels.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Binding the field here gives page code direct access to the LLRMobR8 cell.
        Me.LLRMobR8 = ctrl
        ctrl.ID = "LLRMobR8"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRMobR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRMobR7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the LLRMobR7 label, with no text and no parent.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.LLRMobR7 = ctrl
        ' FindControl("LLRMobR7") returns this instance once it has been placed in the tree.
        ctrl.ID = "LLRMobR7"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLLRMobR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLLRMobR6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds LLRMobR6 in the same way as every other label builder.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        ' Assigning another control to LLRMobR6 afterwards leaves the placed label unchanged. Only
        ' this method's instance renders.
        Me.LLRMobR6 = ctrl
        ' The ID must stay unique within its naming container, and it sets both the server-side
        ' name and the basis of the rendered id.
        ctrl.ID = "LLRMobR6"
        Return ctrl
    End Function
End Class
End Namespace
