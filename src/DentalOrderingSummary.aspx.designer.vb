Partial Public Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page

    '''<summary>
    '''ScriptManager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ScriptManager1 As Global.System.Web.UI.ScriptManager

    '''<summary>
    '''updateProgress1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents updateProgress1 As Global.System.Web.UI.UpdateProgress

    '''<summary>
    '''spnDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents spnDate As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''spnDocCaption control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents spnDocCaption As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''spnDoctor control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents spnDoctor As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SpnHospitalHead control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SpnHospitalHead As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SpnHospital control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SpnHospital As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divViewVisitDates control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divViewVisitDates As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hidTreatmentFDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidTreatmentFDate As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidTreatmentTDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidTreatmentTDate As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidOpnKey control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidOpnKey As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidVisitSlNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidVisitSlNo As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidmhcode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidmhcode As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidDoCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidDoCode As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnPrintRights control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnPrintRights As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''topbar control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents topbar As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divTools control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divTools As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divTreatmentPacs control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divTreatmentPacs As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''btShow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btShow As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''PrintAreaDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PrintAreaDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divExmEntryContent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divExmEntryContent As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''imgUpperBuccalRgtExam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgUpperBuccalRgtExam As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''UBRPocR8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divUpperBuccalRgtExam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divUpperBuccalRgtExam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''imgLowerBuccalRgtExam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgLowerBuccalRgtExam As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''LBRPocR8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divLowerBuccalRgtExam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divLowerBuccalRgtExam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''imgUpperpalatalRgtExam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgUpperpalatalRgtExam As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''UPRPocR8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divUpperpalatalRgtExam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divUpperpalatalRgtExam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''imgUpperLingualRgtExam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgUpperLingualRgtExam As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''LLRPocR8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL1Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL1Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL2Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL2Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL3Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL3Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL4Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL4Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL5Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL5Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL6Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL6Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL7Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL7Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL8Exam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL8Exam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divUpperLingualRgtExam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divUpperLingualRgtExam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divExmEntryCanvasContent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divExmEntryCanvasContent As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divExmEntry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divExmEntry As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divtreatplan control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divtreatplan As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divprevtreatplan control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divprevtreatplan As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''imgUpperBuccalRgt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgUpperBuccalRgt As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''UBRPocR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRPocL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRPocL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UBRRecL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UBRRecL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divUpperBuccalRgt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divUpperBuccalRgt As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''imgLowerBuccalRgt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgLowerBuccalRgt As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''LBRPocR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRPocL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRPocL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LBRRecL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LBRRecL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divLowerBuccalRgt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divLowerBuccalRgt As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''imgUpperpalatalRgt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgUpperpalatalRgt As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''UPRPocR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRPocL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRPocL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRRecL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRRecL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UPRMobL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UPRMobL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divUpperpalatalRgt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divUpperpalatalRgt As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''imgUpperLingualRgt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgUpperLingualRgt As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''LLRPocR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRPocL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRPocL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRRecL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRRecL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobR1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LLRMobL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LLRMobL8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divUpperLingualRgt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divUpperLingualRgt As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ExamChrtContent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExamChrtContent As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''diExmChrt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents diExmChrt As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ImgProcedure control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ImgProcedure As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''rptDentOrder control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents rptDentOrder As Global.System.Web.UI.WebControls.Repeater

    '''<summary>
    '''divOrderSummary control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divOrderSummary As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divOrder control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divOrder As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''imgDiagnosis control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgDiagnosis As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''rptDiagnosis control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents rptDiagnosis As Global.System.Web.UI.WebControls.Repeater

    '''<summary>
    '''divDiagSummary control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divDiagSummary As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divDiagnosis control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divDiagnosis As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''PrintAreaBottom control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PrintAreaBottom As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UpdatePanel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel1 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
End Class
