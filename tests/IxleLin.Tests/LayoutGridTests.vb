Imports System.ComponentModel

''' <summary>The print-layout property grid's drop-down lists, read as the PropertyGrid reads them.</summary>
Public Class LayoutGridTests
    ''' <summary>
    ''' A single shared CUI_Field_Propery instance backs both tests, so a table set through its
    ''' descriptors in one test stays set for the other.
    ''' </summary>
    Private Shared ReadOnly Field As New CUI_Field_Propery
    ''' <summary>
    ''' Descriptors come from TypeDescriptor, the same source the PropertyGrid reads, so each
    ''' property carries the converter that supplies its drop-down list.
    ''' </summary>
    Private Shared ReadOnly Props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(Field)

    Private Shared Function List(ByVal Name As String) As String()
        ' Standard values are the entries of a property's drop-down list; Cast(Of String) throws
        ' if any entry is not a string.
        Return Props(Name).Converter.GetStandardValues().Cast(Of String).ToArray
    End Function

    <Fact>
    Public Sub GridOffersItsListsTheTablesAndTheColumnsOfTableI()
        Gui.Run(Sub()
                    Assert.Equal({"Left", "Center", "Right"}, List("F19_Horizantal"))
                    Assert.Equal([Enum].GetNames(GetType(ButtonBorderStyle)), List("F15_Borderstyle"))
                    Assert.Contains("Sum", List("F39_Function"))
                    Assert.Contains("Master_Student", List("F45_Table_I"))
                    Assert.Contains("View_Studentbalance", List("F54_Table_IV"))
                    Props("F45_Table_I").SetValue(Field, "Master_Student")
                    Assert.Equal("ID", List("F46_Field_I").First)
                    Assert.Contains("AdmissionNo", List("F47_Show_I"))
                End Sub)
    End Sub

    <Fact>
    Public Sub BodyLineKeepsTheBillsBaseTable()
        Gui.Run(Sub()
                    ' With the line head "BODY", the value set for F43_Table gives way to the
                    ' voucher's base table, and F44_Field then lists that table's columns.
                    CUI_Voucher._PBaseTable = "Feesreceipt_Body"
                    CUI_Voucher._LLineHead = "BODY"
                    Props("F43_Table").SetValue(Field, "Master_Student")
                    Assert.Equal("Feesreceipt_Body", Props("F43_Table").GetValue(Field))
                    Assert.Contains("Studentfees", List("F44_Field"))
                    ' With "HEAD", the chosen table is kept and its own columns are listed.
                    CUI_Voucher._LLineHead = "HEAD"
                    Props("F43_Table").SetValue(Field, "Master_Student")
                    Assert.Equal("Master_Student", Props("F43_Table").GetValue(Field))
                    Assert.Contains("AdmissionNo", List("F44_Field"))
                End Sub)
    End Sub
End Class
