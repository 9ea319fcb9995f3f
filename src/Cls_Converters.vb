''' <summary>
''' Drop-down lists of the print-layout property grid (Cus_cmm_Pro.vb). Each converter offers the
''' values of its property; the list is not exclusive, so the grid still takes typed text.
''' </summary>
Public MustInherit Class ClsValueList
    Inherits ComponentModel.StringConverter
    Protected MustOverride Function Values() As String()

    Public Overrides Function GetStandardValuesSupported(ByVal context As ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overrides Function GetStandardValues(ByVal context As ComponentModel.ITypeDescriptorContext) As StandardValuesCollection
        Return New StandardValuesCollection(Values())
    End Function
End Class

''' <summary>The bill types Set_PrintInfo is called with (TSType.Text of the receipt and the voucher form).</summary>
Public Class ClsBilltype
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return {"CASHRECEIPT", "Opening balance"}
    End Function
End Class

Public Class ClsFieldType
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return {"Text", "Field"}
    End Function
End Class

''' <summary>ButtonBorderStyle names (None=0 ... Outset=5), the styles ControlPaint.DrawBorder draws.</summary>
Public Class Cls_CUS_BorderStyle
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return [Enum].GetNames(GetType(ButtonBorderStyle))
    End Function
End Class

Public Class ClsHorizantal
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return {"Left", "Center", "Right"}
    End Function
End Class

Public Class ClsDataType
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return {"Text", "Number", "Date"}
    End Function
End Class

''' <summary>The date formats the program itself uses.</summary>
Public Class ClsDateFormat
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return {"dd/MM/yyyy", "dd/MM/yy", "MM/dd/yyyy", "dddd dd,MMMM,yyyy", "MMMM dd yyyy"}
    End Function
End Class

Public Class ClsPrefix
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return {"Rs.", "No:", "Date:", "Name:", "Class:", "Amount:"}
    End Function
End Class

Public Class ClsFormula
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return {"Expression", "Query"}
    End Function
End Class

Public Class ClsSort
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return {"None", "Ascending", "Descending"}
    End Function
End Class

''' <summary>Summary functions, named as DataTable.Compute names them.</summary>
Public Class ClsFunction
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return {"None", "Sum", "Count", "Avg", "Min", "Max"}
    End Function
End Class

Public Class ClsPrintOnPage
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Return {"All Pages", "First Page", "Last Page"}
    End Function
End Class

''' <summary>The database's tables and views; empty while the database does not answer.</summary>
Public Class ClassTable
    Inherits ClsValueList
    Protected Overrides Function Values() As String()
        Try
            Return (From R As DataRow In General_Class.Get_Datatable("SELECT TABLE_NAME FROM INFORMATION_SCHEMA.TABLES ORDER BY TABLE_NAME").Rows Select CStr(R(0))).ToArray
        Catch ex As Exception
            Return {}
        End Try
    End Function
End Class

''' <summary>The columns of the table TableName gives; empty while the database does not answer.</summary>
Public MustInherit Class ClsColumnList
    Inherits ClsValueList
    Protected MustOverride Function TableName() As String

    Protected Overrides Function Values() As String()
        Try
            Return General_Class.Get_Columns(TableName() & "").Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
        Catch ex As Exception
            Return New String() {}
        End Try
    End Function
End Class

''' <summary>Columns of the field's base table, read through F43_Table so a BODY line gives the bill's.</summary>
Public Class ClsTable
    Inherits ClsColumnList
    Protected Overrides Function TableName() As String
        Return New CUI_Field_Propery().F43_Table
    End Function
End Class

Public Class ClsTable1
    Inherits ClsColumnList
    Protected Overrides Function TableName() As String
        Return CUI_Voucher._FTable1
    End Function
End Class

Public Class ClsTable2
    Inherits ClsColumnList
    Protected Overrides Function TableName() As String
        Return CUI_Voucher._FTable2
    End Function
End Class

Public Class ClsTable3
    Inherits ClsColumnList
    Protected Overrides Function TableName() As String
        Return CUI_Voucher._FTable3
    End Function
End Class

Public Class ClsTable4
    Inherits ClsColumnList
    Protected Overrides Function TableName() As String
        Return CUI_Voucher._FTable4
    End Function
End Class
