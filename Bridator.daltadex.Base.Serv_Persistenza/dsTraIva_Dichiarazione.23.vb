' Exposes the columns of the dtIVA_088 table as typed properties on its row class, _IVA_088Row,
' which is nested inside the dataset class dsTraIva_Dichiarazione. Every getter passes
' MyBase.Field(column) and that column's ColumnName to GetFieldShort or GetFieldString. Every
' setter passes the same pair, plus the new value, to SetField. All reading, conversion and
' storage of values therefore happens in DataRowBase, and this file declares no fields of its own.
' No property reads or writes another property's column, so they can be used in any order. Because
' Option Strict is Off, the compiler accepts implicit narrowing conversions and late binding
' between these properties and the base helpers.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_088Row
        Inherits DataRowBase


        ''' <summary>
        ''' Messaggi26 is one of two Short properties in this file; the other is TipoCont. It reads
        ''' through GetFieldShort rather than GetFieldString, so turning a column from numeric to
        ''' text means changing both the property type and the helper called in the getter.
        ''' </summary>
        Public Property Messaggi26() As Short
            Get
                ' The With block supplies only .ColumnName. The column object is also written out
                ' in full inside Field(...), so both references must name the same column, or the
                ' base receives a field and a name that disagree.
                With dtIVA_088.Messaggi26Column
                    ' Returns whatever GetFieldShort yields for the field located by MyBase.Field
                    ' and the column name. How a missing or empty value is handled is decided
                    ' inside that base helper, not by this property.
                    Return (MyBase.GetFieldShort(MyBase.Field(dtIVA_088.Messaggi26Column), .ColumnName))
                End With
            End Get
            Set(ByVal Value As Short)
                ' The setter mirrors the getter by using the same column for both Field(...) and
                ' .ColumnName. A read that follows a write therefore addresses the same field.
                With dtIVA_088.Messaggi26Column
                    ' The Short is handed to SetField without a range check here, so any value
                    ' from -32768 to 32767 reaches the base unchanged.
                    MyBase.SetField(MyBase.Field(dtIVA_088.Messaggi26Column), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' DatVarRicTrasfYes and OraVarRicTrasfYes, which follows, are backed by two separate
        ''' String columns. Writing one never updates the other, so a caller that needs both filled
        ''' must assign each one.
        ''' </summary>
        Public Property DatVarRicTrasfYes() As String
            Get
                With dtIVA_088.DatVarRicTrasfYesColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.DatVarRicTrasfYesColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.DatVarRicTrasfYesColumn
                    ' The text is stored without any format or length check in this property.
                    ' Whatever string the caller supplies, including an empty string or Nothing,
                    ' is what SetField receives.
                    MyBase.SetField(MyBase.Field(dtIVA_088.DatVarRicTrasfYesColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes its own column only, so changing the paired DatVarRicTrasfYes leaves
        ''' this value as it was.
        ''' </summary>
        Public Property OraVarRicTrasfYes() As String
            Get
                With dtIVA_088.OraVarRicTrasfYesColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.OraVarRicTrasfYesColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.OraVarRicTrasfYesColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.OraVarRicTrasfYesColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' The C_Old properties from here to C_OldT all follow the same single-column pattern. Each
        ''' touches exactly one column, so assigning them in any order gives the same result.
        ''' </summary>
        Public Property C_OldA() As String
            Get
                With dtIVA_088.C_OldAColumn
                    ' The getter names the column twice, once inside Field(...) and once through
                    ' the With block. A copied property that is renamed in only one place would
                    ' read one field while reporting another column's name.
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldAColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldAColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldAColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' C_OldA_S3A has its own column, distinct from C_OldA. Assigning C_OldA does not change
        ''' this value, and assigning this one does not change C_OldA.
        ''' </summary>
        Public Property C_OldA_S3A() As String
            Get
                With dtIVA_088.C_OldA_S3AColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldA_S3AColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldA_S3AColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldA_S3AColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldC() As String
            Get
                With dtIVA_088.C_OldCColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldCColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldCColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldCColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldD() As String
            Get
                With dtIVA_088.C_OldDColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldDColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldDColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldDColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldE() As String
            Get
                With dtIVA_088.C_OldEColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldEColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldEColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldEColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldF() As String
            Get
                With dtIVA_088.C_OldFColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldFColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldFColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldFColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' C_OldF_S1, C_OldF_S2 and C_OldF_S6 each own a column separate from C_OldF. Setting
        ''' C_OldF copies nothing into them, and clearing C_OldF leaves them holding their values.
        ''' </summary>
        Public Property C_OldF_S1() As String
            Get
                With dtIVA_088.C_OldF_S1Column
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldF_S1Column), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldF_S1Column
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldF_S1Column), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldF_S2() As String
            Get
                With dtIVA_088.C_OldF_S2Column
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldF_S2Column), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldF_S2Column
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldF_S2Column), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldF_S6() As String
            Get
                With dtIVA_088.C_OldF_S6Column
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldF_S6Column), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldF_S6Column
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldF_S6Column), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' C_OldH and the properties after it keep the same shape: four references to one column,
        ''' two in the getter and two in the setter.
        ''' </summary>
        Public Property C_OldH() As String
            Get
                With dtIVA_088.C_OldHColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldHColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldHColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldHColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldJ() As String
            Get
                With dtIVA_088.C_OldJColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldJColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldJColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldJColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldK() As String
            Get
                With dtIVA_088.C_OldKColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldKColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldKColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldKColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldL() As String
            Get
                With dtIVA_088.C_OldLColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldLColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldLColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldLColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' A single column backs both directions, so a value written here is what the next read of
        ''' C_OldO passes through GetFieldString.
        ''' </summary>
        Public Property C_OldO() As String
            Get
                With dtIVA_088.C_OldOColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldOColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldOColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldOColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldS() As String
            Get
                With dtIVA_088.C_OldSColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldSColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldSColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldSColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldV() As String
            Get
                With dtIVA_088.C_OldVColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldVColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldVColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldVColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property C_OldW() As String
            Get
                With dtIVA_088.C_OldWColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldWColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldWColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldWColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' C_OldComp follows the same pattern as the letter-named C_Old properties. The setter does
        ''' not derive its value from those properties or check it against them.
        ''' </summary>
        Public Property C_OldComp() As String
            Get
                With dtIVA_088.C_OldCompColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldCompColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldCompColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldCompColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' C_OldT closes the C_Old group. Like the others, its setter writes only to C_OldTColumn.
        ''' </summary>
        Public Property C_OldT() As String
            Get
                With dtIVA_088.C_OldTColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.C_OldTColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.C_OldTColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.C_OldTColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' DatVarRic26PR and OraVarRic26PR form another pair of independent String columns. Nothing
        ''' here joins or checks them together, so one can be set while the other stays empty.
        ''' </summary>
        Public Property DatVarRic26PR() As String
            Get
                With dtIVA_088.DatVarRic26PRColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.DatVarRic26PRColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.DatVarRic26PRColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.DatVarRic26PRColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        Public Property OraVarRic26PR() As String
            Get
                With dtIVA_088.OraVarRic26PRColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.OraVarRic26PRColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.OraVarRic26PRColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.OraVarRic26PRColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_Ric26PRYes, ChkLst_Ric26PRNo and ChkLst_Ric26PRUnNec are three independent String
        ''' columns. Setting one does not clear the other two, so any rule that only one may hold a
        ''' value has to be kept by the caller. For example, assigning Yes and then No leaves both
        ''' columns holding the values written.
        ''' </summary>
        Public Property ChkLst_Ric26PRYes() As String
            Get
                With dtIVA_088.ChkLst_Ric26PRYesColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.ChkLst_Ric26PRYesColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.ChkLst_Ric26PRYesColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.ChkLst_Ric26PRYesColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' The setter writes only ChkLst_Ric26PRNoColumn and leaves the Yes and UnNec columns
        ''' exactly as they were.
        ''' </summary>
        Public Property ChkLst_Ric26PRNo() As String
            Get
                With dtIVA_088.ChkLst_Ric26PRNoColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.ChkLst_Ric26PRNoColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.ChkLst_Ric26PRNoColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.ChkLst_Ric26PRNoColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' The third member of the trio follows the same pattern and is just as unaware of the
        ''' other two.
        ''' </summary>
        Public Property ChkLst_Ric26PRUnNec() As String
            Get
                With dtIVA_088.ChkLst_Ric26PRUnNecColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.ChkLst_Ric26PRUnNecColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.ChkLst_Ric26PRUnNecColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.ChkLst_Ric26PRUnNecColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_PerdYes, ChkLst_PerdNo and ChkLst_PerdUnNec repeat the three-column layout of the
        ''' Ric26PR group. Each setter touches only its own column, so writing several of them in
        ''' sequence leaves all of the written values in place.
        ''' </summary>
        Public Property ChkLst_PerdYes() As String
            Get
                With dtIVA_088.ChkLst_PerdYesColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.ChkLst_PerdYesColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.ChkLst_PerdYesColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.ChkLst_PerdYesColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Reading this property does not consult ChkLst_PerdYes, so both can return values at the
        ''' same time if both were written.
        ''' </summary>
        Public Property ChkLst_PerdNo() As String
            Get
                With dtIVA_088.ChkLst_PerdNoColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.ChkLst_PerdNoColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.ChkLst_PerdNoColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.ChkLst_PerdNoColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Its own column is used in both the getter and the setter, in the same way as its two
        ''' siblings.
        ''' </summary>
        Public Property ChkLst_PerdUnNec() As String
            Get
                With dtIVA_088.ChkLst_PerdUnNecColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.ChkLst_PerdUnNecColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.ChkLst_PerdUnNecColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.ChkLst_PerdUnNecColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' DatVarPerd and OraVarPerd are two String columns that are written separately. The text
        ''' is passed through without parsing, so any consistency between them depends on the values
        ''' the caller supplies.
        ''' </summary>
        Public Property DatVarPerd() As String
            Get
                With dtIVA_088.DatVarPerdColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.DatVarPerdColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.DatVarPerdColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.DatVarPerdColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Holds its value in OraVarPerdColumn only, so setting DatVarPerd does not change it.
        ''' </summary>
        Public Property OraVarPerd() As String
            Get
                With dtIVA_088.OraVarPerdColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.OraVarPerdColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.OraVarPerdColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.OraVarPerdColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' TipoCont is the second Short property and reads through GetFieldShort. Like Messaggi26,
        ''' its setter places no limit on the value beyond the Short range.
        ''' </summary>
        Public Property TipoCont() As Short
            Get
                With dtIVA_088.TipoContColumn
                    Return (MyBase.GetFieldShort(MyBase.Field(dtIVA_088.TipoContColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As Short)
                With dtIVA_088.TipoContColumn
                    ' Passes Value together with the field and column name. Whatever the base does
                    ' with them is all that a write here performs.
                    MyBase.SetField(MyBase.Field(dtIVA_088.TipoContColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' CodFisInt is stored as free text. The property applies no length, pattern or case rule
        ''' before SetField.
        ''' </summary>
        Public Property CodFisInt() As String
            Get
                With dtIVA_088.CodFisIntColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.CodFisIntColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                With dtIVA_088.CodFisIntColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.CodFisIntColumn), Value, .ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' CognomeInt is the last property in the row class. Like every property before it, it maps
        ''' directly onto one column of dtIVA_088.
        ''' </summary>
        Public Property CognomeInt() As String
            Get
                With dtIVA_088.CognomeIntColumn
                    Return (MyBase.GetFieldString(MyBase.Field(dtIVA_088.CognomeIntColumn), .ColumnName))
                End With
            End Get
            Set(ByVal Value As String)
                ' A new property added after this one should keep the same shape, with one column
                ' referenced twice in the getter and twice in the setter, so that Field(...) and
                ' .ColumnName always agree.
                With dtIVA_088.CognomeIntColumn
                    MyBase.SetField(MyBase.Field(dtIVA_088.CognomeIntColumn), Value, .ColumnName)
                End With
            End Set
        End Property

    End Class

End Class
