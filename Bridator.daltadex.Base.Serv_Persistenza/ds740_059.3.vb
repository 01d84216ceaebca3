' Gives typed access to the cells of a row in the 740_059 table, where each property of the nested
' row class reads or writes one column of the table object dt740_059. Reads go through the
' inherited helpers GetFieldString, GetFieldDec, GetFieldShort or GetFieldlong, each given the
' cell Me(column) and that column's name. Writes all go through SetField with the same pair plus
' the new value. Decimal and Long columns come in two forms: a read-write property that passes
' False as the extra flag, and a read-only overload that lets the caller choose it. Only the
' N2_Sesso setter checks its input before storing it.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_059
    Inherits DataSetBase

#Region "Righe della tabella 740_059 "

	Partial Public Class _740_059Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Text columns share one pattern: the getter and the setter both name the same dt740_059
        ''' column, so renaming or dropping a column means changing both accessors together.
        ''' </summary>
        Public Property N2_Cognome() As String

            Get

                ' The column object indexes the row, and its ColumnName travels with the value, so
                ' the helper receives both the raw cell and the name of the column it came from.
                Return GetFieldString(Me(dt740_059.N2_CognomeColumn), dt740_059.N2_CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' No check or trimming happens in this class; the value, including Nothing, goes
                ' to SetField as given.
                SetField(Me(dt740_059.N2_CognomeColumn), value, dt740_059.N2_CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property N2_Nome() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_NomeColumn), dt740_059.N2_NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_NomeColumn), value, dt740_059.N2_NomeColumn.ColumnName)
            End Set
        End Property

        Public Property N2_Telefono() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_TelefonoColumn), dt740_059.N2_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_TelefonoColumn), value, dt740_059.N2_TelefonoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The N2_CodComN, N2_ComNas and N2_ProNas properties repeat the text pattern with their
        ''' own columns, and none of them restricts length or content.
        ''' </summary>
        Public Property N2_CodComN() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_CodComNColumn), dt740_059.N2_CodComNColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_CodComNColumn), value, dt740_059.N2_CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ComNas() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_ComNasColumn), dt740_059.N2_ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_ComNasColumn), value, dt740_059.N2_ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ProNas() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_ProNasColumn), dt740_059.N2_ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_ProNasColumn), value, dt740_059.N2_ProNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N2_DatNas is typed String on both sides, so no date parsing or validation takes place
        ''' here, and any text the caller sets reaches SetField unchanged.
        ''' </summary>
        Public Property N2_DatNas() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_DatNasColumn), dt740_059.N2_DatNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_DatNasColumn), value, dt740_059.N2_DatNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only column whose setter filters input; its getter reads like every other
        ''' text column.
        ''' </summary>
        Public Property N2_Sesso() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_SessoColumn), dt740_059.N2_SessoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' The value must equal a whole entry of " |M|F", so " ", "M" and "F" pass and a
                ' fragment such as "|" is refused. "" and Nothing skip the test and are stored,
                ' so Nothing clears the column.
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    ' Array.IndexOf compares with String.Equals, so the test is case-sensitive:
                    ' "m" is refused while "M" passes. On refusal a message box shows the value
                    ' and the setter returns without calling SetField, so the previous cell value
                    ' stays and the caller receives no exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N2_Sesso della tabella 740_059", value.ToString()))
                Else
                    ' This branch is reached for "", Nothing, " ", "M" and "F". For example,
                    ' setting "F" on a row holding "M" overwrites the cell like any other text
                    ' column.
                    SetField(Me(dt740_059.N2_SessoColumn), value, dt740_059.N2_SessoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The residence group of text columns (N2_CodComR through N2_CapRes) follows the same
        ''' unchecked read and write pattern as N2_Cognome.
        ''' </summary>
        Public Property N2_CodComR() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_CodComRColumn), dt740_059.N2_CodComRColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_CodComRColumn), value, dt740_059.N2_CodComRColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ComRes() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_ComResColumn), dt740_059.N2_ComResColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_ComResColumn), value, dt740_059.N2_ComResColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ProRes() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_ProResColumn), dt740_059.N2_ProResColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_ProResColumn), value, dt740_059.N2_ProResColumn.ColumnName)
            End Set
        End Property

        Public Property N2_IndRes() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_IndResColumn), dt740_059.N2_IndResColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_IndResColumn), value, dt740_059.N2_IndResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N2_CapRes is a String like the other text columns, so the setter accepts any text and
        ''' does not check digits or length.
        ''' </summary>
        Public Property N2_CapRes() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_CapResColumn), dt740_059.N2_CapResColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_CapResColumn), value, dt740_059.N2_CapResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The N2_CodComD through N2_CapDom group mirrors the residence group column for column,
        ''' each bound to its own dt740_059 column.
        ''' </summary>
        Public Property N2_CodComD() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_CodComDColumn), dt740_059.N2_CodComDColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_CodComDColumn), value, dt740_059.N2_CodComDColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ComDom() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_ComDomColumn), dt740_059.N2_ComDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_ComDomColumn), value, dt740_059.N2_ComDomColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ProDom() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_ProDomColumn), dt740_059.N2_ProDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_ProDomColumn), value, dt740_059.N2_ProDomColumn.ColumnName)
            End Set
        End Property

        Public Property N2_IndDom() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_IndDomColumn), dt740_059.N2_IndDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_IndDomColumn), value, dt740_059.N2_IndDomColumn.ColumnName)
            End Set
        End Property

        Public Property N2_CapDom() As String

            Get

                Return GetFieldString(Me(dt740_059.N2_CapDomColumn), dt740_059.N2_CapDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                SetField(Me(dt740_059.N2_CapDomColumn), value, dt740_059.N2_CapDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For Decimal columns, the plain property passes False as GetFieldDec's third argument. As
        ''' a result, N2_Quota and N2_Quota(False) return the same value, and only N2_Quota(True)
        ''' can differ.
        ''' </summary>
        Public Property N2_Quota() As Decimal

            Get

                Return GetFieldDec(Me(dt740_059.N2_QuotaColumn), dt740_059.N2_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)

                SetField(Me(dt740_059.N2_QuotaColumn), value, dt740_059.N2_QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic allows a property without parameters and one with parameters to share a
        ''' name. This overload has no setter, so writes still go through the parameterless
        ''' N2_Quota.
        ''' </summary>
        Public ReadOnly Property N2_Quota(ByVal bolNegative As Boolean) As Decimal
            Get

                ' The caller's flag goes straight to GetFieldDec; the property does no sign
                ' handling of its own.
                Return GetFieldDec(Me(dt740_059.N2_QuotaColumn), dt740_059.N2_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2_QuotaPer repeats the N2_Quota pair on its own column: False by default, or the
        ''' caller's flag through the overload.
        ''' </summary>
        Public Property N2_QuotaPer() As Decimal

            Get

                Return GetFieldDec(Me(dt740_059.N2_QuotaPerColumn), dt740_059.N2_QuotaPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)

                SetField(Me(dt740_059.N2_QuotaPerColumn), value, dt740_059.N2_QuotaPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get

                Return GetFieldDec(Me(dt740_059.N2_QuotaPerColumn), dt740_059.N2_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2_GGPer is the only Short column. GetFieldShort takes just the cell and the name, so no
        ''' flagged overload exists for it.
        ''' </summary>
        Public Property N2_GGPer() As Short

            Get

                Return GetFieldShort(Me(dt740_059.N2_GGPerColumn), dt740_059.N2_GGPerColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                ' A Short value reaches SetField, so callers holding an Integer must convert it,
                ' and values beyond Short's range fail at that conversion.
                SetField(Me(dt740_059.N2_GGPerColumn), value, dt740_059.N2_GGPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here to the end, every column is a Long and repeats the Decimal pattern through
        ''' GetFieldlong, with False passed by the plain property.
        ''' </summary>
        Public Property N2_QuoImp() As Long

            Get

                Return GetFieldlong(Me(dt740_059.N2_QuoImpColumn), dt740_059.N2_QuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                SetField(Me(dt740_059.N2_QuoImpColumn), value, dt740_059.N2_QuoImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload passes the caller's flag; N2_QuoImp(False) reads exactly like the
        ''' parameterless N2_QuoImp.
        ''' </summary>
        Public ReadOnly Property N2_QuoImp(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(dt740_059.N2_QuoImpColumn), dt740_059.N2_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2_ReddEseZFU follows the same Long pair; its setter stores the value with no range or
        ''' sign check.
        ''' </summary>
        Public Property N2_ReddEseZFU() As Long

            Get

                Return GetFieldlong(Me(dt740_059.N2_ReddEseZFUColumn), dt740_059.N2_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                SetField(Me(dt740_059.N2_ReddEseZFUColumn), value, dt740_059.N2_ReddEseZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(dt740_059.N2_ReddEseZFUColumn), dt740_059.N2_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2_QuoRit uses the same pairing: the read-write property passes False, and the read-only
        ''' overload forwards the flag.
        ''' </summary>
        Public Property N2_QuoRit() As Long

            Get

                Return GetFieldlong(Me(dt740_059.N2_QuoRitColumn), dt740_059.N2_QuoRitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                SetField(Me(dt740_059.N2_QuoRitColumn), value, dt740_059.N2_QuoRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoRit(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(dt740_059.N2_QuoRitColumn), dt740_059.N2_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2_QuoCre repeats the Long pattern on its own column, and reading it never changes the
        ''' stored value.
        ''' </summary>
        Public Property N2_QuoCre() As Long

            Get

                Return GetFieldlong(Me(dt740_059.N2_QuoCreColumn), dt740_059.N2_QuoCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                SetField(Me(dt740_059.N2_QuoCreColumn), value, dt740_059.N2_QuoCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoCre(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(dt740_059.N2_QuoCreColumn), dt740_059.N2_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2_UtiCreLim is another Long pair; it neither relates to nor checks against the other
        ''' amount columns in this class.
        ''' </summary>
        Public Property N2_UtiCreLim() As Long

            Get

                Return GetFieldlong(Me(dt740_059.N2_UtiCreLimColumn), dt740_059.N2_UtiCreLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                SetField(Me(dt740_059.N2_UtiCreLimColumn), value, dt740_059.N2_UtiCreLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(dt740_059.N2_UtiCreLimColumn), dt740_059.N2_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2_EccImp is read and written only through its own column; no property here derives it
        ''' from other fields.
        ''' </summary>
        Public Property N2_EccImp() As Long

            Get

                Return GetFieldlong(Me(dt740_059.N2_EccImpColumn), dt740_059.N2_EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                SetField(Me(dt740_059.N2_EccImpColumn), value, dt740_059.N2_EccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_EccImp(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(dt740_059.N2_EccImpColumn), dt740_059.N2_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2_AccVers follows the same two-form pattern as the other Long columns.
        ''' </summary>
        Public Property N2_AccVers() As Long

            Get

                Return GetFieldlong(Me(dt740_059.N2_AccVersColumn), dt740_059.N2_AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                SetField(Me(dt740_059.N2_AccVersColumn), value, dt740_059.N2_AccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_AccVers(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(dt740_059.N2_AccVersColumn), dt740_059.N2_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2_QuoImp_Ires is the last Long pair. A new numeric column added here should get both
        ''' the parameterless property and the flagged overload, so callers can use the same style
        ''' for every amount.
        ''' </summary>
        Public Property N2_QuoImp_Ires() As Long

            Get

                Return GetFieldlong(Me(dt740_059.N2_QuoImp_IresColumn), dt740_059.N2_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                SetField(Me(dt740_059.N2_QuoImp_IresColumn), value, dt740_059.N2_QuoImp_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every flagged overload here, this property has no setter, so the column is
        ''' written only through the parameterless N2_QuoImp_Ires.
        ''' </summary>
        Public ReadOnly Property N2_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(dt740_059.N2_QuoImp_IresColumn), dt740_059.N2_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

#End Region


End Class
