''' <summary>
''' The bill or voucher print-layout entry being edited: the bill (P), its line (L), the line's
''' header totals (H) and one field (F). CUI_Field_Propery and CuI_Head_Property show and edit
''' these Shared fields in a property grid.
''' </summary>
Public Class CUI_Voucher
    Public Shared _PBillFor, _PBillName, _PBaseTable As String
    Public Shared _LLineHead, _LLineName As String
    Public Shared _HTotalLines, _HTotalHeight As String
    Public Shared _FFieldID, _FFieldType, _FFieldName, _FBorderStyle, _FHorizantal As String
    Public Shared _FVisible, _FBorder, _FNumberToWord, _FFormula, _FPageTotal As Boolean
    Public Shared _FSize As System.Drawing.Size
    Public Shared _FDataType, _FDecimalPlace, _FDateFormat As String
    Public Shared _FPrefix, _FSuffix, _FFindI, _FReplaceI, _FFindII, _FReplaceII, _FRemoveChar As String
    Public Shared _FFormulaType, _FFormulaExpression, _FSort, _FFunctions, _FCondition, _FOnPage As String
    Public Shared _FBaseTable, _FBaseField As String
    Public Shared _FTable1, _FField1, _FShow1, _FTable2, _FField2, _FShow2 As String
    Public Shared _FTable3, _FField3, _FShow3, _FTable4, _FField4, _FShow4 As String
End Class
