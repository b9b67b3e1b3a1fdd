Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_dentalorderingsummary_aspx
    Inherits Global.EMR_DentalOrderingSummary

    ''' <summary>
    ''' Builds the bare label for the LLRMobR5 cell. The field is assigned before the ID is set, so
    ''' the page field and the control placed in the tree are the same instance. Nothing gives it
    ''' text here, so it renders empty unless content is set through LLRMobR5.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR5() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobR5 = label
        label.ID = "LLRMobR5"
        Return label
    End Function

    ''' <summary>
    ''' Same pattern for LLRMobR4. Each call makes a new label, so calling the builder twice would
    ''' leave the field pointing at the second label, while the first stays wherever it was already
    ''' added.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR4() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobR4 = label
        label.ID = "LLRMobR4"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobR3 label. Its only caller in this file is the upper lingual builder, which
    ''' places it between the R4 and R2 cells of the last row of labels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR3() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobR3 = label
        label.ID = "LLRMobR3"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobR2 label. The ID is all that tells it apart from its sibling labels in the
    ''' rendered markup, and its client ID comes from this value under the page's naming containers.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR2() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobR2 = label
        label.ID = "LLRMobR2"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobR1 label, the last cell of the right-hand group. Right after it, the caller
    ''' inserts a stored markup segment before the L1 cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobR1() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobR1 = label
        label.ID = "LLRMobR1"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobL1 label, the first of the left-hand group. That group runs from L1 up to
    ''' L8, while the right-hand group runs from R8 down to R1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL1() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobL1 = label
        label.ID = "LLRMobL1"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobL2 label. Like the others, it carries no attributes beyond its ID, so any
    ''' styling comes from the surrounding stored markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL2() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobL2 = label
        label.ID = "LLRMobL2"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobL3 label. Renaming the field or the ID here means changing both together,
    ''' because the field holds the instance and the ID names it in the markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL3() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobL3 = label
        label.ID = "LLRMobL3"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobL4 label, placed between the L3 and L5 cells of the last row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL4() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobL4 = label
        label.ID = "LLRMobL4"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobL5 label; it follows the same field-then-ID order as every other label
    ''' builder here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL5() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobL5 = label
        label.ID = "LLRMobL5"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobL6 label for the last row of the upper lingual table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL6() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobL6 = label
        label.ID = "LLRMobL6"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobL7 label, the second-to-last cell in its row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL7() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobL7 = label
        label.ID = "LLRMobL7"
        Return label
    End Function

    ''' <summary>
    ''' Builds the LLRMobL8 label. It is the final cell of the table, and after it the caller emits
    ''' the literal that closes the cell, row, table and inner div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLLRMobL8() As HtmlGenericControl
        Dim label As New HtmlGenericControl("label")
        LLRMobL8 = label
        label.ID = "LLRMobL8"
        Return label
    End Function

    ''' <summary>
    ''' Builds the upper lingual block. It holds an image followed by three rows of sixteen labels
    ''' (the Poc, Rec and Mob sets), each row ordered R8 to R1 and then L1 to L8. Controls render in
    ''' the exact order they are passed to AddParsedSubObject, so moving a call moves that cell in
    ''' the table. The table's opening tags must come from the stored segment after the image,
    ''' because the closing literal at the end ends the td, tr, table and inner div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivUpperLingualRgt() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        divUpperLingualRgt = div
        div.ID = "divUpperLingualRgt"
        ' The style is written as a raw attribute through IAttributeAccessor, so it is emitted
        ' verbatim. The div takes just under half the width and floats right.
        CType(div, IAttributeAccessor).SetAttribute("style", "width: 49.5%; float: right;")
        Dim imgUpperLingual As HtmlImage
        ' These locals only carry each built label to the parser. The lasting references are the
        ' page fields that each builder assigns.
        Dim pocL1, pocL2, pocL3, pocL4, pocL5, pocL6, pocL7, pocL8, recR8, recR7, pocR8, recR6, recR5, recR4, recR3, recR2, recR1, recL1, recL2, recL3, recL4, pocR7, recL5, recL6, recL7, recL8, mobR8, mobR7, mobR6, mobR5, mobR4, mobR3, pocR6, mobR2, mobR1, mobL1, mobL2, mobL3, mobL4, mobL5, mobL6, mobL7, mobL8, pocR5, pocR4, pocR3, pocR2, pocR1 As HtmlGenericControl
        ' AddParsedSubObject on an HtmlGenericControl appends to its Controls collection, the same
        ' way the control would collect children parsed from markup.
        Dim parser As IParserAccessor = div
        ' Opens the inner div that wraps the image and the table. The matching closing tag is in
        ' the last literal of this method, so the two must stay balanced.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <div style=""margin-top: 15px; width: 100%; background-position-x: center; background-repeat: no-repeat;"">" & vbCrLf & "                                            "))
        ' The image is added first, so it renders above the table of labels.
        imgUpperLingual = __BuildControlimgUpperLingualRgt()
        parser.AddParsedSubObject(imgUpperLingual)
        ' A stored markup segment is fetched from the page's resources rather than written inline.
        ' It sits between the image and the first Poc cell.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36289, 2113, True))
        pocR8 = __BuildControlLLRPocR8()
        parser.AddParsedSubObject(pocR8)
        ' Each of these literals closes one cell and opens the next one. The same literal recurs
        ' between neighbouring labels within a group.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR7 = __BuildControlLLRPocR7()
        parser.AddParsedSubObject(pocR7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR6 = __BuildControlLLRPocR6()
        parser.AddParsedSubObject(pocR6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR5 = __BuildControlLLRPocR5()
        parser.AddParsedSubObject(pocR5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR4 = __BuildControlLLRPocR4()
        parser.AddParsedSubObject(pocR4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR3 = __BuildControlLLRPocR3()
        parser.AddParsedSubObject(pocR3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR2 = __BuildControlLLRPocR2()
        parser.AddParsedSubObject(pocR2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocR1 = __BuildControlLLRPocR1()
        parser.AddParsedSubObject(pocR1)
        ' A different stored segment separates the R1 cell from the L1 cell. The same arrangement
        ' repeats in the Rec and Mob rows.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38402, 265, True))
        pocL1 = __BuildControlLLRPocL1()
        parser.AddParsedSubObject(pocL1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL2 = __BuildControlLLRPocL2()
        parser.AddParsedSubObject(pocL2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL3 = __BuildControlLLRPocL3()
        parser.AddParsedSubObject(pocL3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL4 = __BuildControlLLRPocL4()
        parser.AddParsedSubObject(pocL4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL5 = __BuildControlLLRPocL5()
        parser.AddParsedSubObject(pocL5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL6 = __BuildControlLLRPocL6()
        parser.AddParsedSubObject(pocL6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL7 = __BuildControlLLRPocL7()
        parser.AddParsedSubObject(pocL7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        pocL8 = __BuildControlLLRPocL8()
        parser.AddParsedSubObject(pocL8)
        ' This stored segment sits between the last Poc cell and the first Rec cell, where one row
        ' ends and the next begins.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38667, 377, True))
        recR8 = __BuildControlLLRRecR8()
        parser.AddParsedSubObject(recR8)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR7 = __BuildControlLLRRecR7()
        parser.AddParsedSubObject(recR7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR6 = __BuildControlLLRRecR6()
        parser.AddParsedSubObject(recR6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR5 = __BuildControlLLRRecR5()
        parser.AddParsedSubObject(recR5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR4 = __BuildControlLLRRecR4()
        parser.AddParsedSubObject(recR4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR3 = __BuildControlLLRRecR3()
        parser.AddParsedSubObject(recR3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR2 = __BuildControlLLRRecR2()
        parser.AddParsedSubObject(recR2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recR1 = __BuildControlLLRRecR1()
        parser.AddParsedSubObject(recR1)
        ' This stored segment marks the split between the right-hand and left-hand groups of the
        ' Rec row.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39044, 265, True))
        recL1 = __BuildControlLLRRecL1()
        parser.AddParsedSubObject(recL1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL2 = __BuildControlLLRRecL2()
        parser.AddParsedSubObject(recL2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL3 = __BuildControlLLRRecL3()
        parser.AddParsedSubObject(recL3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL4 = __BuildControlLLRRecL4()
        parser.AddParsedSubObject(recL4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL5 = __BuildControlLLRRecL5()
        parser.AddParsedSubObject(recL5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL6 = __BuildControlLLRRecL6()
        parser.AddParsedSubObject(recL6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL7 = __BuildControlLLRRecL7()
        parser.AddParsedSubObject(recL7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        recL8 = __BuildControlLLRRecL8()
        parser.AddParsedSubObject(recL8)
        ' This stored segment comes between the Rec row and the Mob row.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39309, 377, True))
        mobR8 = __BuildControlLLRMobR8()
        parser.AddParsedSubObject(mobR8)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobR7 = __BuildControlLLRMobR7()
        parser.AddParsedSubObject(mobR7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobR6 = __BuildControlLLRMobR6()
        parser.AddParsedSubObject(mobR6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobR5 = __BuildControlLLRMobR5()
        parser.AddParsedSubObject(mobR5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobR4 = __BuildControlLLRMobR4()
        parser.AddParsedSubObject(mobR4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobR3 = __BuildControlLLRMobR3()
        parser.AddParsedSubObject(mobR3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobR2 = __BuildControlLLRMobR2()
        parser.AddParsedSubObject(mobR2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobR1 = __BuildControlLLRMobR1()
        parser.AddParsedSubObject(mobR1)
        ' This stored segment marks the right and left split in the Mob row.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39686, 265, True))
        mobL1 = __BuildControlLLRMobL1()
        parser.AddParsedSubObject(mobL1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobL2 = __BuildControlLLRMobL2()
        parser.AddParsedSubObject(mobL2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobL3 = __BuildControlLLRMobL3()
        parser.AddParsedSubObject(mobL3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobL4 = __BuildControlLLRMobL4()
        parser.AddParsedSubObject(mobL4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobL5 = __BuildControlLLRMobL5()
        parser.AddParsedSubObject(mobL5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobL6 = __BuildControlLLRMobL6()
        parser.AddParsedSubObject(mobL6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobL7 = __BuildControlLLRMobL7()
        parser.AddParsedSubObject(mobL7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        mobL8 = __BuildControlLLRMobL8()
        parser.AddParsedSubObject(mobL8)
        ' Closes the last cell, the row, the table and the inner div opened at the start. Adding a
        ' row means inserting it before this literal.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </div>" & vbCrLf & "                                    "))
        Return div
    End Function

    ''' <summary>
    ''' Builds the padded container for the chart. It holds four blocks in a fixed order: upper
    ''' buccal, lower buccal, upper palatal and upper lingual, each built by its own method and
    ''' separated by whitespace literals. Only the upper lingual builder appears here, as the method
    ''' above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlExamChrtContent() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        ExamChrtContent = div
        div.ID = "ExamChrtContent"
        CType(div, IAttributeAccessor).SetAttribute("style", "padding:10px;")
        Dim upperBuccal, lowerBuccal, upperPalatal, upperLingual As HtmlGenericControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        upperBuccal = __BuildControldivUpperBuccalRgt()
        parser.AddParsedSubObject(upperBuccal)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        lowerBuccal = __BuildControldivLowerBuccalRgt()
        parser.AddParsedSubObject(lowerBuccal)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        upperPalatal = __BuildControldivUpperpalatalRgt()
        parser.AddParsedSubObject(upperPalatal)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        ' The upper lingual block is added last, so it renders after the other three in the
        ' markup.
        upperLingual = __BuildControldivUpperLingualRgt()
        parser.AddParsedSubObject(upperLingual)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return div
    End Function

    ''' <summary>
    ''' Builds the outer exam chart panel. It starts with Visible set to False, so the panel and
    ''' every control nested in it, including all the labels above, are left out of the output until
    ''' diExmChrt.Visible is set to True. The panel holds stored markup, the treatment plan block,
    ''' more stored markup, the previous treatment plan block, and then the chart content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldiExmChrt() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        diExmChrt = div
        ' TemplateControl is set to the page, so controls inside it resolve against this page.
        div.TemplateControl = Me
        div.ID = "diExmChrt"
        div.Visible = False
        CType(div, IAttributeAccessor).SetAttribute("class", "TSDashBoard SixtyPerW LGBorder LGShadow W98")
        CType(div, IAttributeAccessor).SetAttribute("style", "overflow: visible")
        Dim treatPlan, prevTreatPlan, chartContent As HtmlGenericControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39951, 526, True))
        treatPlan = __BuildControldivtreatplan()
        parser.AddParsedSubObject(treatPlan)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40477, 273, True))
        prevTreatPlan = __BuildControldivprevtreatplan()
        parser.AddParsedSubObject(prevTreatPlan)
        ' This literal closes a div that must have been opened by one of the stored segments
        ' before it, so the inline tags and the stored markup have to stay balanced together.
        parser.AddParsedSubObject(New LiteralControl("</br>" & vbCrLf & "                            </div>" & vbCrLf & "                            " & vbCrLf & vbCrLf & "                                "))
        chartContent = __BuildControlExamChrtContent()
        parser.AddParsedSubObject(chartContent)
        ' Closes two divs after the chart content. One of them is opened inside the stored markup,
        ' so editing either side alone would break the nesting.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </div>" & vbCrLf & "                    "))
        Return div
    End Function

    ''' <summary>
    ''' Builds the procedure image, held in the ImgProcedure field. Its style makes it fill its
    ''' container and gives it a z-index of 24. It also carries a data-url attribute next to Src.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImgProcedure() As HtmlImage
        Dim img As New HtmlImage()
        ImgProcedure = img
        CType(img, IAttributeAccessor).SetAttribute("style", "height: 100%; width: 100%; z-index: 24;")
        img.ID = "ImgProcedure"
        img.Src = ""
        CType(img, IAttributeAccessor).SetAttribute("data-url", "")
        Return img
    End Function

    ''' <summary>
    ''' Header template for the order repeater, made of a single stored markup segment. The footer
    ''' only closes tbody and table, so this header has to open them and any column headings must
    ''' line up with the eight data cells per row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40750, 1553, True))
    End Sub

    ''' <summary>
    ''' Builds the row literal for each order. It has 9 static strings and 8 data-bound slots, which
    ''' render interleaved as static 0, bound 0, static 1, and so on up to static 8, giving one
    ''' table row of eight cells. To add a column, change both constructor counts, add a static
    ''' string, and add a SetDataBoundString index in the handler.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(9, 8)
        literal.TemplateControl = Me
        ' The row opens with a 2px black top border, so each order is visually separated from the
        ' one before it.
        literal.SetStaticString(0, vbCrLf & "                                        <tr class=""TableData"" style=""border-top: 2px solid rgb(0, 0, 0);"">" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        literal.SetStaticString(1, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        literal.SetStaticString(2, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        literal.SetStaticString(3, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        literal.SetStaticString(4, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        literal.SetStaticString(5, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        literal.SetStaticString(6, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        ' The eighth cell wraps long text and keeps line breaks, so multi-line remarks show as
        ' typed.
        literal.SetStaticString(7, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""white-space:pre-wrap; word-wrap:break-word;"" align=""left"">" & vbCrLf & "                                                ")
        literal.SetStaticString(8, vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    ")
        ' The handler fills the bound slots when the repeater data-binds the item, and each item's
        ' literal gets its own subscription.
        AddHandler literal.DataBinding, AddressOf __DataBind__control12
        Return literal
    End Function

    ''' <summary>
    ''' Fills the eight slots of one row from the current item. DataItem is an Object, and each
    ''' DataItem("column") call is late-bound, so the bound items must be indexable by column name
    ''' (a DataRowView works). A missing column fails at run time, not at compile time. Text columns
    ''' are HTML-encoded. Convert.ToString turns DBNull into an empty string, so null text columns
    ''' render as empty cells.
    ''' </summary>
    Public Sub __DataBind__control12(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' BindingContainer is the RepeaterItem that holds this literal. The cast fails if the
        ' literal is ever reused outside a repeater item template.
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("ToothNo"), CultureInfo.CurrentCulture)))
        target.SetDataBoundString(1, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Surface"), CultureInfo.CurrentCulture)))
        target.SetDataBoundString(2, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Description"), CultureInfo.CurrentCulture)))
        ' Qty goes through Val, which reads leading digits and always treats a period as the
        ' decimal point. "2.5" becomes 2.5 and "3 boxes" becomes 3. The result is then formatted
        ' in the current culture, so 2.5 can render as "2,5" in a comma-decimal culture. It is not
        ' HTML-encoded because only a number reaches the output.
        target.SetDataBoundString(3, Convert.ToString(Val(container.DataItem("Qty")), CultureInfo.CurrentCulture))
        target.SetDataBoundString(4, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("CPT"), CultureInfo.CurrentCulture)))
        ' Rate is converted with the current culture, so decimal separators in the output follow
        ' the server's culture setting.
        target.SetDataBoundString(5, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Rate"), CultureInfo.CurrentCulture)))
        ' CDate throws when DATE is null or can't be read as a date, which stops the bind for the
        ' whole repeater. The fixed "dd/MM/yyyy" pattern with the invariant culture pads day and
        ' month to two digits: day 5 of month 3 gives "05/03/" followed by the four-digit year,
        ' whatever the server culture.
        target.SetDataBoundString(6, Convert.ToString(CDate(container.DataItem("DATE")).ToString("dd/MM/yyyy", CultureInfo.InvariantCulture), CultureInfo.CurrentCulture))
        target.SetDataBoundString(7, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Remarks"), CultureInfo.CurrentCulture)))
    End Sub

    ''' <summary>
    ''' Item template body. The repeater calls it once per data item, so each RepeaterItem gets a
    ''' new literal and its own binding handler.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control12()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Footer template, which closes the tbody and table that the header opens.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </tbody> </table>" & vbCrLf & "                                    "))
    End Sub

    ''' <summary>
    ''' Builds the order repeater. The three build methods are wrapped in CompiledTemplateBuilder,
    ''' and the repeater instantiates them when it data-binds. There is no alternating or separator
    ''' template, so every item uses the same row markup. Because the header and footer are created
    ''' even with zero items, an empty data source still renders an empty table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlrptDentOrder() As Repeater
        Dim repeater As New Repeater()
        ' The field is assigned before the templates and ID, so code reaching rptDentOrder gets
        ' the same repeater that goes into the summary div.
        rptDentOrder = repeater
        repeater.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control10))
        repeater.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control11))
        repeater.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control13))
        repeater.ID = "rptDentOrder"
        Return repeater
    End Function

    ''' <summary>
    ''' Builds the order summary block, which just wraps the repeater in whitespace literals. All
    ''' table markup comes from the repeater's own templates.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivOrderSummary() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        divOrderSummary = div
        div.ID = "divOrderSummary"
        Dim orderRepeater As Repeater
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        orderRepeater = __BuildControlrptDentOrder()
        parser.AddParsedSubObject(orderRepeater)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return div
    End Function
End Class
End Namespace
