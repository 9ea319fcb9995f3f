' These classes give a property grid a flat, attribute-annotated view of layout settings for one
' field or one line head of a bill. Neither class holds state of its own. Every getter and setter
' reads or writes a member reached through CUI_Voucher, so two instances always show the same
' values, and a change made through one is seen at once by the other. The numbered Category
' strings order the groups when the grid is categorized. The F and H number prefixes order the
' properties when it is sorted alphabetically.
Imports System.Windows.Forms
Imports System.ComponentModel
''' <summary>
''' Wraps the per-field settings. Each property forwards to a CUI_Voucher member with no validation
''' or conversion, so whatever the grid or calling code assigns is stored exactly as given.
''' </summary>
Public Class CUI_Field_Propery
    Inherits System.ComponentModel.StringConverter
    ''' <summary>
    ''' ReadOnly(True) only stops editing in the property grid. Code can still call this setter, and
    ''' the same value is writable through H01_BILLFOR of the head class.
    ''' </summary>
    <Category("01.General"), [ReadOnly](True), TypeConverter(GetType(ClsBilltype))> Public Property F01_BillFor() As String
        Get
            Return CUI_Voucher._PBillFor
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._PBillFor = Value
        End Set
    End Property

    <[ReadOnly](True), Category("01.General")> Public Property F02_BillName() As String
        Get
            Return CUI_Voucher._PBillName
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._PBillName = Value
        End Set
    End Property

    ''' <summary>
    ''' Line and field identity are locked in the grid, but F43_Table reads _LLineHead to decide
    ''' whether its own setter takes effect.
    ''' </summary>
    <Category("01.General"), [ReadOnly](True)> Public Property F03_LineHead() As String
        Get
            Return CUI_Voucher._LLineHead
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._LLineHead = Value
        End Set
    End Property

    <[ReadOnly](True), Category("01.General")> Public Property F04_LineName() As String
        Get
            Return CUI_Voucher._LLineName
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._LLineName = Value
        End Set
    End Property

    <Category("01.General"), [ReadOnly](True)> Public Property F05_FieldID() As String
        Get
            Return CUI_Voucher._FFieldID
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FFieldID = Value
        End Set
    End Property

    ''' <summary>
    ''' Having no Category attribute, this property falls under the grid's default "Misc" group
    ''' instead of one of the numbered groups.
    ''' </summary>
    <[ReadOnly](True), TypeConverter(GetType(ClsFieldType))> Public Property F06_FieldType() As String
        Get
            Return CUI_Voucher._FFieldType
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FFieldType = Value
        End Set
    End Property

    ''' <summary>
    ''' Editable in the grid, unlike the general properties above it.
    ''' </summary>
    <Category("01.General")> Public Property F07_FieldName() As String
        Get
            Return CUI_Voucher._FFieldName
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FFieldName = Value
        End Set
    End Property

    <Category("01.General")> Public Property F09_Visible() As Boolean
        Get
            Return CUI_Voucher._FVisible
        End Get
        Set(ByVal Value As Boolean)
            CUI_Voucher._FVisible = Value
        End Set
    End Property

    ''' <summary>
    ''' F13_Border sits in "04.Border" while F15_Borderstyle sits in "05.Border Info", so the grid
    ''' shows them as two separate groups.
    ''' </summary>
    <Category("04.Border")> Public Property F13_Border() As Boolean
        Get
            Return CUI_Voucher._FBorder
        End Get
        Set(ByVal Value As Boolean)
            CUI_Voucher._FBorder = Value
        End Set
    End Property

    ''' <summary>
    ''' DefaultValue("5") only affects the grid's display. A value other than "5" is shown in bold,
    ''' and Reset assigns "5" through this setter. It does not initialise _FBorderStyle.
    ''' </summary>
    <Category("05.Border Info"), TypeConverter(GetType(Cls_CUS_BorderStyle)), DefaultValue("5")> Public Property F15_Borderstyle() As String
        Get
            Return CUI_Voucher._FBorderStyle
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FBorderStyle = Value
        End Set
    End Property

    ''' <summary>
    ''' Size has its own type converter, so the grid shows Width and Height as expandable
    ''' sub-entries and writes the whole structure back here.
    ''' </summary>
    <Category("06.Size")> Public Property F17_Size() As System.Drawing.Size
        Get
            Return CUI_Voucher._FSize
        End Get
        Set(ByVal Value As System.Drawing.Size)
            CUI_Voucher._FSize = Value
        End Set
    End Property

    <Category("07.Alignment"), TypeConverter(GetType(ClsHorizantal))> Public Property F19_Horizantal() As String
        Get
            Return CUI_Voucher._FHorizantal
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FHorizantal = Value
        End Set
    End Property

    <Category("09.Format"), TypeConverter(GetType(ClsDataType))> Public Property F21_DataType() As String
        Get
            Return CUI_Voucher._FDataType
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FDataType = Value
        End Set
    End Property

    ''' <summary>
    ''' The decimal place count is held as text, so input such as "two" or "-1" is stored unchanged
    ''' and must be handled by whatever reads _FDecimalPlace.
    ''' </summary>
    <Category("09.Format")> Public Property F22_DecimalPlace() As String
        Get
            Return CUI_Voucher._FDecimalPlace
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FDecimalPlace = Value
        End Set
    End Property

    <Category("09.Format")> Public Property F23_Numbertoword() As Boolean
        Get
            Return CUI_Voucher._FNumberToWord
        End Get
        Set(ByVal Value As Boolean)
            CUI_Voucher._FNumberToWord = Value
        End Set
    End Property

    <Category("09.Format"), TypeConverter(GetType(ClsDateFormat))> Public Property F24_DateFormat() As String
        Get
            Return CUI_Voucher._FDateFormat
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FDateFormat = Value
        End Set
    End Property

    <Category("10.Text Info"), TypeConverter(GetType(ClsPrefix))> Public Property F25_Prefix() As String
        Get
            Return CUI_Voucher._FPrefix
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FPrefix = Value
        End Set
    End Property

    <Category("10.Text Info")> Public Property F26_Suffix() As String
        Get
            Return CUI_Voucher._FSuffix
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FSuffix = Value
        End Set
    End Property

    <Category("10.Text Info")> Public Property F27_Find_I() As String
        Get
            Return CUI_Voucher._FFindI
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FFindI = Value
        End Set
    End Property

    <Category("10.Text Info")> Public Property F28_Replace_I() As String
        Get
            Return CUI_Voucher._FReplaceI
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FReplaceI = Value
        End Set
    End Property

    <Category("10.Text Info")> Public Property F29_Find_II() As String
        Get
            Return CUI_Voucher._FFindII
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FFindII = Value
        End Set
    End Property

    <Category("10.Text Info")> Public Property F30_Replace_II() As String
        Get
            Return CUI_Voucher._FReplaceII
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FReplaceII = Value
        End Set
    End Property

    <Category("10.Text Info")> Public Property F32_RemoveChar() As String
        Get
            Return CUI_Voucher._FRemoveChar
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FRemoveChar = Value
        End Set
    End Property

    ''' <summary>
    ''' The boolean and the two properties after it are kept independently. Setting a type or
    ''' expression does not switch F35_Formula on.
    ''' </summary>
    <Category("12.Formula")> Public Property F35_Formula() As Boolean
        Get
            Return CUI_Voucher._FFormula
        End Get
        Set(ByVal Value As Boolean)
            CUI_Voucher._FFormula = Value
        End Set
    End Property

    <Category("12.Formula"), TypeConverter(GetType(ClsFormula))> Public Property F36_FormulaType() As String
        Get
            Return CUI_Voucher._FFormulaType
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FFormulaType = Value
        End Set
    End Property

    <Category("12.Formula")> Public Property F37_FormulaExpression() As String
        Get
            Return CUI_Voucher._FFormulaExpression
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FFormulaExpression = Value
        End Set
    End Property

    <Category("13.Sort"), TypeConverter(GetType(ClsSort))> Public Property F38_Sort() As String
        Get
            Return CUI_Voucher._FSort
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FSort = Value
        End Set
    End Property

    <Category("14.Summary"), TypeConverter(GetType(ClsFunction))> Public Property F39_Function() As String
        Get
            Return CUI_Voucher._FFunctions
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FFunctions = Value
        End Set
    End Property

    <Category("14.Summary")> Public Property F40_PageTotal() As Boolean
        Get
            Return CUI_Voucher._FPageTotal
        End Get
        Set(ByVal Value As Boolean)
            CUI_Voucher._FPageTotal = Value
        End Set
    End Property

    ''' <summary>
    ''' "15.Condition" and "15.PrintOnPage" share the 15 prefix, so the grid orders them by the rest
    ''' of the name and shows Condition first.
    ''' </summary>
    <Category("15.Condition")> Public Property F41_Condition() As String
        Get
            Return CUI_Voucher._FCondition
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FCondition = Value
        End Set
    End Property

    <Category("15.PrintOnPage"), TypeConverter(GetType(ClsPrintOnPage))> Public Property F42_OnPage() As String
        Get
            Return CUI_Voucher._FOnPage
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FOnPage = Value
        End Set
    End Property

    ''' <summary>
    ''' When the line head is "BODY", this property is tied to _PBaseTable and ignores edits. For
    ''' any other line head, it stores its own table.
    ''' </summary>
    <Category("16.Base Table"), TypeConverter(GetType(ClassTable)), Description("Good")> Public Property F43_Table() As String
        Get
            ' The getter has a side effect: reading it on a "BODY" line overwrites _FBaseTable.
            ' For example, if _PBaseTable is "A" and _FBaseTable is "B", then after one read both
            ' are "A".
            If CUI_Voucher._LLineHead = "BODY" Then
                CUI_Voucher._FBaseTable = CUI_Voucher._PBaseTable
                Return CUI_Voucher._FBaseTable
            Else
                Return CUI_Voucher._FBaseTable
            End If
        End Get
        Set(ByVal Value As String)
            ' The setter discards Value on a "BODY" line. Choosing "C" while _PBaseTable is "A"
            ' leaves _FBaseTable as "A", and the grid redisplays "A". The comparison is an exact
            ' string match against "BODY".
            If CUI_Voucher._LLineHead = "BODY" Then
                CUI_Voucher._FBaseTable = CUI_Voucher._PBaseTable
            Else
                CUI_Voucher._FBaseTable = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The base field uses converter ClsTable, while the base table above uses ClassTable.
    ''' </summary>
    <Category("16.Base Table"), TypeConverter(GetType(ClsTable)), Description("Good")> Public Property F44_Field() As String
        Get
            Return CUI_Voucher._FBaseField
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FBaseField = Value
        End Set
    End Property

    <Category("17.Table I"), TypeConverter(GetType(ClassTable)), Description("Good")> Public Property F45_Table_I() As String
        Get
            Return CUI_Voucher._FTable1
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FTable1 = Value
        End Set
    End Property

    <Category("17.Table I"), TypeConverter(GetType(ClsTable1)), Description("Good")> Public Property F46_Field_I() As String
        Get
            Return CUI_Voucher._FField1
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FField1 = Value
        End Set
    End Property

    <Category("17.Table I"), TypeConverter(GetType(ClsTable1)), Description("Good")> Public Property F47_Show_I() As String
        Get
            Return CUI_Voucher._FShow1
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FShow1 = Value
        End Set
    End Property

    <Category("18.Table II"), TypeConverter(GetType(ClassTable)), Description("Good")> Public Property F48_Table_II() As String
        Get
            Return CUI_Voucher._FTable2
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FTable2 = Value
        End Set
    End Property

    <Category("18.Table II"), TypeConverter(GetType(ClsTable2)), Description("Good")> Public Property F49_Field_II() As String
        Get
            Return CUI_Voucher._FField2
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FField2 = Value
        End Set
    End Property

    <Category("18.Table II"), TypeConverter(GetType(ClsTable2)), Description("Good")> Public Property F50_Show_II() As String
        Get
            Return CUI_Voucher._FShow2
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FShow2 = Value
        End Set
    End Property

    ''' <summary>
    ''' The third group follows the same pattern with ClsTable3 and the _FTable3, _FField3 and
    ''' _FShow3 members.
    ''' </summary>
    <Category("19.Table III"), TypeConverter(GetType(ClassTable)), Description("Good")> Public Property F51_Table_III() As String
        Get
            Return CUI_Voucher._FTable3
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FTable3 = Value
        End Set
    End Property

    <Category("19.Table III"), TypeConverter(GetType(ClsTable3)), Description("Good")> Public Property F52_Field_III() As String
        Get
            Return CUI_Voucher._FField3
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FField3 = Value
        End Set
    End Property

    <Category("19.Table III"), TypeConverter(GetType(ClsTable3)), Description("Good")> Public Property F53__Show_III() As String
        Get
            Return CUI_Voucher._FShow3
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FShow3 = Value
        End Set
    End Property

    ''' <summary>
    ''' The fourth group uses ClsTable4 and _FTable4, _FField4 and _FShow4. These are the last
    ''' members of the field wrapper.
    ''' </summary>
    <Category("20.Table IV"), TypeConverter(GetType(ClassTable)), Description("Good")> Public Property F54_Table_IV() As String
        Get
            Return CUI_Voucher._FTable4
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FTable4 = Value
        End Set
    End Property

    <Category("20.Table IV"), TypeConverter(GetType(ClsTable4)), Description("Good")> Public Property F55_Field_IV() As String
        Get
            Return CUI_Voucher._FField4
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FField4 = Value
        End Set
    End Property

    <Category("20.Table IV"), TypeConverter(GetType(ClsTable4)), Description("Good")> Public Property F56_Show_IV() As String
        Get
            Return CUI_Voucher._FShow4
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._FShow4 = Value
        End Set
    End Property

End Class

''' <summary>
''' Wraps the line-head view. The first three properties share storage with F01 to F03 of the field
''' class, so bill and line identity agree whichever wrapper the grid is showing.
''' </summary>
Public Class CuI_Head_Property
    Inherits System.ComponentModel.StringConverter

    <Category("01.GENERAL"), TypeConverter(GetType(ClsBilltype)), [ReadOnly](True)> Public Property H01_BILLFOR() As String
        Get
            Return CUI_Voucher._PBillFor
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._PBillFor = Value
        End Set
    End Property

    <[ReadOnly](True), Category("01.GENERAL")> Public Property H02_BILLNAME() As String
        Get
            Return CUI_Voucher._PBillName
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._PBillName = Value
        End Set
    End Property

    ''' <summary>
    ''' This writes the same _LLineHead that F43_Table tests for "BODY", so setting it from code
    ''' changes how the base table property behaves.
    ''' </summary>
    <Category("02.LINE"), [ReadOnly](True)> Public Property H03_LINEHEAD() As String
        Get
            Return CUI_Voucher._LLineHead
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._LLineHead = Value
        End Set
    End Property

    ''' <summary>
    ''' Totals are held as strings and locked in the grid. They change only through these setters or
    ''' direct writes to the CUI_Voucher members.
    ''' </summary>
    <[ReadOnly](True), Category("02.LINE")> Public Property H04_TOTALLINES() As String
        Get
            Return CUI_Voucher._HTotalLines
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._HTotalLines = Value
        End Set
    End Property

    ''' <summary>
    ''' Like the line total, the height is stored as text, so no numeric range is enforced here.
    ''' </summary>
    <Category("02.LINE"), [ReadOnly](True)> Public Property H05_TOTALHEIGHT() As String
        Get
            Return CUI_Voucher._HTotalHeight
        End Get
        Set(ByVal Value As String)
            CUI_Voucher._HTotalHeight = Value
        End Set
    End Property
End Class
