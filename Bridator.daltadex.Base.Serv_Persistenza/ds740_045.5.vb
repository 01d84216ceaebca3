' Gives typed read and write access to the cells of one row of the 740_045 table, through the row
' class nested in the partial data set ds740_045 that extends DataRowBase. Each property finds its
' cell with the row indexer, keyed by a column object from dt740_045, and passes that cell and the
' column name to a base helper: GetFieldString, GetFieldDec, GetFieldShort or GetFieldlong when
' reading, and SetField when writing. Columns from N2_CodAna through N2_CapDom are typed String,
' so this class parses no text and checks no format in them. Most Decimal and Long columns also
' have a read-only overload taking bolNegative, which goes unchanged to the base getter; the plain
' getter passes False. N2_Sesso is the only setter that filters its input before anything is
' stored.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_045
    Inherits DataSetBase

#Region "/* Custom Code */"
    ' Le parti di codice personalizzato vanno inserite qui
#End Region
    Partial Public Class _740_045Row
        Inherits DataRowBase

#Region "/* Custom Code */"
        ' Le parti di codice personalizzato vanno inserite qui
#End Region

        ''' <summary>
        ''' Text column read and written as String; the getter returns whatever GetFieldString
        ''' yields for the cell, and this class adds no handling of its own for DBNull.
        ''' </summary>
        Public Property N2_CodAna() As String
            Get
                ' Me(column) is the DataRow indexer taking a DataColumn, so the lookup follows the
                ' column object and not its position. The ColumnName goes in as a second argument,
                ' so the helper gets both the cell value and the column's name.
                Return MyBase.GetFieldString(Me(dt740_045.N2_CodAnaColumn), dt740_045.N2_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter does no checking of its own: any string, including Nothing or an
                ' empty one, goes straight to SetField with the target cell and column name.
                MyBase.SetField(Me(dt740_045.N2_CodAnaColumn), value, dt740_045.N2_CodAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Kept as String, so the value is stored exactly as given. Neither this property nor
        ''' N2_OraVarAna reads the other, so any pairing of the two is up to callers.
        ''' </summary>
        Public Property N2_DatVarAna() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_DatVarAnaColumn), dt740_045.N2_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_DatVarAnaColumn), value, dt740_045.N2_DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N2_OraVarAna() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_OraVarAnaColumn), dt740_045.N2_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_OraVarAnaColumn), value, dt740_045.N2_OraVarAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the N2_DatVarAna and N2_OraVarAna pair, for a second pair of columns.
        ''' The two pairs are independent, and setting one leaves the other untouched.
        ''' </summary>
        Public Property N2_DatVarCar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_DatVarCarColumn), dt740_045.N2_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_DatVarCarColumn), value, dt740_045.N2_DatVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property N2_OraVarCar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_OraVarCarColumn), dt740_045.N2_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_OraVarCarColumn), value, dt740_045.N2_OraVarCarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This setter does no length or content test and stores any text it receives.
        ''' </summary>
        Public Property N2_CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_CodFisColumn), dt740_045.N2_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_CodFisColumn), value, dt740_045.N2_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property N2_Cognome() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_CognomeColumn), dt740_045.N2_CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_CognomeColumn), value, dt740_045.N2_CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property N2_Nome() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_NomeColumn), dt740_045.N2_NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_NomeColumn), value, dt740_045.N2_NomeColumn.ColumnName)
            End Set
        End Property

        Public Property N2_Telefono() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_TelefonoColumn), dt740_045.N2_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_TelefonoColumn), value, dt740_045.N2_TelefonoColumn.ColumnName)
            End Set
        End Property

        Public Property N2_CodComN() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_CodComNColumn), dt740_045.N2_CodComNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_CodComNColumn), value, dt740_045.N2_CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ComNas() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_ComNasColumn), dt740_045.N2_ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_ComNasColumn), value, dt740_045.N2_ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ProNas() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_ProNasColumn), dt740_045.N2_ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_ProNasColumn), value, dt740_045.N2_ProNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Also typed as text, so any caller comparing or sorting these values compares strings
        ''' unless it parses them first.
        ''' </summary>
        Public Property N2_DatNas() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_DatNasColumn), dt740_045.N2_DatNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_DatNasColumn), value, dt740_045.N2_DatNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored text unchanged, so a value that reached the cell without
        ''' going through this setter is not re-checked when it is read.
        ''' </summary>
        Public Property N2_Sesso() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_SessoColumn), dt740_045.N2_SessoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The check looks for the value among the codes of the literal " |M|F", so blank,
                ' M and F pass, and so do an empty string and Nothing.
                If Not String.IsNullOrEmpty(value) AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    ' Array.IndexOf compares with String equality, which is case sensitive, so
                    ' lowercase m or M with a trailing space ends up here. The null and empty case
                    ' was filtered out first, so value is non-null here and ToString cannot fail.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N2_Sesso della tabella 740_045", value.ToString()))
                    ' Leaving the property here skips SetField. A rejected value leaves the cell
                    ' as it was, and the caller gets no exception, only the message box.
                    Exit Property
                End If
                ' This line is reached for Nothing, an empty string, a single blank, M or F. For
                ' example, setting F writes F, while setting X stops at the message box above.
                MyBase.SetField(Me(dt740_045.N2_SessoColumn), value, dt740_045.N2_SessoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N2_CodComR, N2_ComRes, N2_ProRes, N2_IndRes and N2_CapRes are five independent text
        ''' columns, and none of their setters keeps them in step with the others.
        ''' </summary>
        Public Property N2_CodComR() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_CodComRColumn), dt740_045.N2_CodComRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_CodComRColumn), value, dt740_045.N2_CodComRColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ComRes() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_ComResColumn), dt740_045.N2_ComResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_ComResColumn), value, dt740_045.N2_ComResColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ProRes() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_ProResColumn), dt740_045.N2_ProResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_ProResColumn), value, dt740_045.N2_ProResColumn.ColumnName)
            End Set
        End Property

        Public Property N2_IndRes() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_IndResColumn), dt740_045.N2_IndResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_IndResColumn), value, dt740_045.N2_IndResColumn.ColumnName)
            End Set
        End Property

        Public Property N2_CapRes() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_CapResColumn), dt740_045.N2_CapResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_CapResColumn), value, dt740_045.N2_CapResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This group of five columns matches the one above it column for column, with the same
        ''' unchecked text setters.
        ''' </summary>
        Public Property N2_CodComD() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_CodComDColumn), dt740_045.N2_CodComDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_CodComDColumn), value, dt740_045.N2_CodComDColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ComDom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_ComDomColumn), dt740_045.N2_ComDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_ComDomColumn), value, dt740_045.N2_ComDomColumn.ColumnName)
            End Set
        End Property

        Public Property N2_ProDom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_ProDomColumn), dt740_045.N2_ProDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_ProDomColumn), value, dt740_045.N2_ProDomColumn.ColumnName)
            End Set
        End Property

        Public Property N2_IndDom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_IndDomColumn), dt740_045.N2_IndDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_IndDomColumn), value, dt740_045.N2_IndDomColumn.ColumnName)
            End Set
        End Property

        Public Property N2_CapDom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_045.N2_CapDomColumn), dt740_045.N2_CapDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_045.N2_CapDomColumn), value, dt740_045.N2_CapDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain form reads with bolNegative set to False, so N2_Quota and N2_Quota(False)
        ''' return the same value. The overload below is the only way to read with True.
        ''' </summary>
        Public Property N2_Quota() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_045.N2_QuotaColumn), dt740_045.N2_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal goes to SetField as given; this class does no rounding or range
                ' check.
                MyBase.SetField(Me(dt740_045.N2_QuotaColumn), value, dt740_045.N2_QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows this read-only overload to share the name because its parameter list differs.
        ''' It passes bolNegative to GetFieldDec unchanged, and what True changes is decided inside
        ''' that helper.
        ''' </summary>
        Public ReadOnly Property N2_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_045.N2_QuotaColumn), dt740_045.N2_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same layout as N2_Quota: the plain read passes False, and the flagged read is the
        ''' overload below.
        ''' </summary>
        Public Property N2_QuotaPer() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_045.N2_QuotaPerColumn), dt740_045.N2_QuotaPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_045.N2_QuotaPerColumn), value, dt740_045.N2_QuotaPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_045.N2_QuotaPerColumn), dt740_045.N2_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Short column with no bolNegative overload, since GetFieldShort takes only the cell and
        ''' the column name.
        ''' </summary>
        Public Property N2_GGPer() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_045.N2_GGPerColumn), dt740_045.N2_GGPerColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_045.N2_GGPerColumn), value, dt740_045.N2_GGPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long columns from here on use GetFieldlong, with the same flag defaulting to False
        ''' as the Decimal ones.
        ''' </summary>
        Public Property N2_QuoImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_045.N2_QuoImpColumn), dt740_045.N2_QuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_045.N2_QuoImpColumn), value, dt740_045.N2_QuoImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For example, N2_QuoImp(True) differs from N2_QuoImp only in the flag it passes to
        ''' GetFieldlong, so both read the same cell.
        ''' </summary>
        Public ReadOnly Property N2_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_045.N2_QuoImpColumn), dt740_045.N2_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read and write pattern as N2_QuoImp, with a plain getter passing False and a
        ''' flagged overload below.
        ''' </summary>
        Public Property N2_ReddEseZFU() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_045.N2_ReddEseZFUColumn), dt740_045.N2_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_045.N2_ReddEseZFUColumn), value, dt740_045.N2_ReddEseZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_045.N2_ReddEseZFUColumn), dt740_045.N2_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Long setter writes its value without conditions, zero and negative numbers
        ''' included, because this class applies no sign rule.
        ''' </summary>
        Public Property N2_QuoRit() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_045.N2_QuoRitColumn), dt740_045.N2_QuoRitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_045.N2_QuoRitColumn), value, dt740_045.N2_QuoRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_045.N2_QuoRitColumn), dt740_045.N2_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pairing of a read and write property with a read-only flagged overload.
        ''' </summary>
        Public Property N2_QuoCre() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_045.N2_QuoCreColumn), dt740_045.N2_QuoCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_045.N2_QuoCreColumn), value, dt740_045.N2_QuoCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_045.N2_QuoCreColumn), dt740_045.N2_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last column of the row. Unlike the Long columns above it, it has no read-only
        ''' bolNegative overload, so every read through this class passes False.
        ''' </summary>
        Public Property N2_UtiCreLim() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_045.N2_UtiCreLimColumn), dt740_045.N2_UtiCreLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Any Long value, whatever its sign, goes straight to SetField like the other
                ' setters.
                MyBase.SetField(Me(dt740_045.N2_UtiCreLimColumn), value, dt740_045.N2_UtiCreLimColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
