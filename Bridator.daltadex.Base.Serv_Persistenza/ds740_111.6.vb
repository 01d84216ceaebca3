' Typed accessors for rows of the 740_111 table in the ds740_111 dataset. Each property reads or
' writes one cell of the row through the base-row helpers GetFieldlong, GetFieldDec,
' GetFieldString and SetField. Every accessor addresses the cell by its DataColumn from dt740_111
' and passes along that same column's name. Most numeric columns come in pairs: a read/write
' property that reads with the flag fixed to False, and a read-only overload that forwards a
' caller-chosen bolNegative flag to the same helper. String columns have a single read/write
' property with no flag, and N3_Sesso is the only setter that filters values before they reach
' SetField.
Imports Bridator.Framework.Base.Serv_DefBase

Imports System.Xml.Serialization

Imports System.Data.SqlTypes


Imports System.ComponentModel

Partial Public Class ds740_111
    Inherits DataSetBase

#Region "Declaration"

    Partial Public Class _740_111Row
        Inherits DataRowBase

#Region " Variabili private "
        '---------------------------    
        '---------------------------
#End Region

#Region " Metodi di accesso proprieta' "
        '---------------------------

        Public ReadOnly Property N2_AccVers(bolNegative As Boolean) As Long
            Get '"N2_AccVers", Tabella TBL_740_111
                ' Unlike the N2 columns below, N2_AccVers is exposed here only in this flagged,
                ' read-only form. The caller's bolNegative goes to GetFieldlong unchanged, and
                ' this getter adds no logic of its own.
                Return GetFieldlong(Me(dt740_111.N2_AccVersColumn), dt740_111.N2_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A parameterless read/write form. VB picks the overload by its argument list, so
        ''' row.N2_QuoImp_Ires resolves here, and reading it gives the same result as
        ''' N2_QuoImp_Ires(False).
        ''' </summary>
        Public Property N2_QuoImp_Ires() As Long
            Get '"N2_QuoImp_Ires", Tabella TBL_740_111
                ' The flag is hard-coded to False, so the default read never asks GetFieldlong for
                ' the negative variant. Callers who need that variant must use the flagged
                ' overload.
                Return GetFieldlong(Me(dt740_111.N2_QuoImp_IresColumn), dt740_111.N2_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is handed over as is. SetField receives the current cell value, the new
                ' value and the column name, so any null or range handling on write happens inside
                ' SetField.
                SetField(Me(dt740_111.N2_QuoImp_IresColumn), Value, dt740_111.N2_QuoImp_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both overloads share N2_QuoImp_IresColumn, so a value written through the setter above
        ''' is the one this flagged read converts.
        ''' </summary>
        Public ReadOnly Property N2_QuoImp_Ires(bolNegative As Boolean) As Long
            Get '"N2_QuoImp_Ires", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_QuoImp_IresColumn), dt740_111.N2_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pattern as N2_QuoImp_Ires: a read/write Long with the flag fixed to
        ''' False, paired with a flagged read-only overload on the same column.
        ''' </summary>
        Public Property N2_QuoMin() As Long
            Get '"N2_QuoMin", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_QuoMinColumn), dt740_111.N2_QuoMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_111.N2_QuoMinColumn), Value, dt740_111.N2_QuoMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_QuoMin(bolNegative As Boolean) As Long
            Get '"N2_QuoMin", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_QuoMinColumn), dt740_111.N2_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N2_QuoMin_Ires is a different column from N2_QuoMin. Pointing either pair at the other's
        ''' dt740_111 column would silently read and write the wrong field, because nothing here
        ''' checks the match.
        ''' </summary>
        Public Property N2_QuoMin_Ires() As Long
            Get '"N2_QuoMin_Ires", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_QuoMin_IresColumn), dt740_111.N2_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_111.N2_QuoMin_IresColumn), Value, dt740_111.N2_QuoMin_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of N2_QuoMin_Ires must stay on N2_QuoMin_IresColumn so that it agrees
        ''' with what the setter above wrote.
        ''' </summary>
        Public ReadOnly Property N2_QuoMin_Ires(bolNegative As Boolean) As Long
            Get '"N2_QuoMin_Ires", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_QuoMin_IresColumn), dt740_111.N2_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This read/write pair for N2_DiCuiNoUti has the same shape: False on the plain read, and
        ''' the caller's flag on the overload.
        ''' </summary>
        Public Property N2_DiCuiNoUti() As Long
            Get '"N2_DiCuiNoUti", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_DiCuiNoUtiColumn), dt740_111.N2_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_111.N2_DiCuiNoUtiColumn), Value, dt740_111.N2_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_DiCuiNoUti(bolNegative As Boolean) As Long
            Get '"N2_DiCuiNoUti", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_DiCuiNoUtiColumn), dt740_111.N2_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N2_ACE follows the same Long pair pattern; the column object and the column name passed
        ''' to the helper must both refer to N2_ACEColumn.
        ''' </summary>
        Public Property N2_ACE() As Long
            Get '"N2_ACE", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_ACEColumn), dt740_111.N2_ACEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_111.N2_ACEColumn), Value, dt740_111.N2_ACEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_ACE(bolNegative As Boolean) As Long
            Get '"N2_ACE", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_ACEColumn), dt740_111.N2_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the last read/write Long of the N2 group. Values are stored whole, so any
        ''' fractional amount must already be rounded before it is assigned to a Long.
        ''' </summary>
        Public Property N2_ImpContrEst() As Long
            Get '"N2_ImpContrEst", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_ImpContrEstColumn), dt740_111.N2_ImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_111.N2_ImpContrEstColumn), Value, dt740_111.N2_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each N2 overload forwards bolNegative without interpreting it, so the meaning of True
        ''' versus False is defined solely by GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N2_ImpContrEst(bolNegative As Boolean) As Long
            Get '"N2_ImpContrEst", Tabella TBL_740_111
                Return GetFieldlong(Me(dt740_111.N2_ImpContrEstColumn), dt740_111.N2_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        '---------------------------
        Public Property N3_CodAna() As String
            Get '"N3_CodAna", Tabella TBL_740_111
                ' String columns go through GetFieldString, which takes no bolNegative argument,
                ' so each of them has just one read/write property.
                Return GetFieldString(Me(dt740_111.N3_CodAnaColumn), dt740_111.N3_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_CodAnaColumn), Value, dt740_111.N3_CodAnaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value is kept as plain text. No date format is parsed or checked in this getter or
        ''' setter, so any string assigned is passed to SetField unchanged.
        ''' </summary>
        Public Property N3_DatVarAna() As String
            Get '"N3_DatVarAna", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_DatVarAnaColumn), dt740_111.N3_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_DatVarAnaColumn), Value, dt740_111.N3_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Times are likewise plain strings here. Validating or formatting them is up to the code
        ''' that assigns the property.
        ''' </summary>
        Public Property N3_OraVarAna() As String
            Get '"N3_OraVarAna", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_OraVarAnaColumn), dt740_111.N3_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_OraVarAnaColumn), Value, dt740_111.N3_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        Public Property N3_DatVarCar() As String
            Get '"N3_DatVarCar", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_DatVarCarColumn), dt740_111.N3_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_DatVarCarColumn), Value, dt740_111.N3_DatVarCarColumn.ColumnName)
            End Set
        End Property
        Public Property N3_OraVarCar() As String
            Get '"N3_OraVarCar", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_OraVarCarColumn), dt740_111.N3_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_OraVarCarColumn), Value, dt740_111.N3_OraVarCarColumn.ColumnName)
            End Set
        End Property
        '---------------------------    
        Public Property N3_CodFis() As String
            Get '"N3_CodFis", Tabella TBL_740_111
                ' An empty string or Nothing is forwarded to SetField as is; this property applies
                ' no length or content rule.
                Return GetFieldString(Me(dt740_111.N3_CodFisColumn), dt740_111.N3_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_CodFisColumn), Value, dt740_111.N3_CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the same one-line getter and setter shape as the other N3 strings; only the
        ''' column reference differs.
        ''' </summary>
        Public Property N3_Cognome() As String
            Get '"N3_Cognome", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_CognomeColumn), dt740_111.N3_CognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_CognomeColumn), Value, dt740_111.N3_CognomeColumn.ColumnName)
            End Set
        End Property
        Public Property N3_Nome() As String
            Get '"N3_Nome", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_NomeColumn), dt740_111.N3_NomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_NomeColumn), Value, dt740_111.N3_NomeColumn.ColumnName)
            End Set
        End Property
        Public Property N3_Telefono() As String
            Get '"N3_Telefono", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_TelefonoColumn), dt740_111.N3_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_TelefonoColumn), Value, dt740_111.N3_TelefonoColumn.ColumnName)
            End Set
        End Property
        Public Property N3_CodComN() As String
            Get '"N3_CodComN", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_CodComNColumn), dt740_111.N3_CodComNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_CodComNColumn), Value, dt740_111.N3_CodComNColumn.ColumnName)
            End Set
        End Property
        Public Property N3_ComNas() As String
            Get '"N3_ComNas", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_ComNasColumn), dt740_111.N3_ComNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_ComNasColumn), Value, dt740_111.N3_ComNasColumn.ColumnName)
            End Set
        End Property
        Public Property N3_ProNas() As String
            Get '"N3_ProNas", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_ProNasColumn), dt740_111.N3_ProNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_ProNasColumn), Value, dt740_111.N3_ProNasColumn.ColumnName)
            End Set
        End Property
        Public Property N3_DatNas() As String
            Get '"N3_DatNas", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_DatNasColumn), dt740_111.N3_DatNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_DatNasColumn), Value, dt740_111.N3_DatNasColumn.ColumnName)
            End Set
        End Property
        '---------------------------
        Public Property N3_Sesso() As String
            Get '"N3_Sesso", Tabella TBL_740_111
                ' Only the setter filters values. A value already in the column, such as one
                ' loaded into the dataset, is returned by GetFieldString even if it is not blank,
                ' M or F.
                Return GetFieldString(Me(dt740_111.N3_SessoColumn), dt740_111.N3_SessoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value must be empty or equal one of the entries of " |M|F", so only an empty
                ' value (or Nothing), a blank, M and F are accepted.
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    ' The match is case-sensitive. Setting "m" gives IndexOf -1 and reaches this
                    ' message, while "F" matches index 2 of the split array and skips the block.
                    ' MsgBox opens a modal box, so the setter waits until the user dismisses it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N3_Sesso della tabella 740_111", Value))
                    ' Leaving the property here skips SetField, so the column keeps its previous
                    ' value. No exception is raised, so a caller learns of the rejection only from
                    ' the message or by reading the property back.
                    Exit Property
                End If
                ' This line is reached for Nothing, an empty string, a blank, M or F. For example,
                ' assigning "M" writes "M" through SetField with the N3_Sesso column name.
                SetField(Me(dt740_111.N3_SessoColumn), Value, dt740_111.N3_SessoColumn.ColumnName)
            End Set
        End Property
        '---------------------------
        Public Property N3_CodComR() As String
            Get '"N3_CodComR", Tabella TBL_740_111
                ' The R-suffixed columns (CodComR, ComRes, ProRes, IndRes, CapRes) and the
                ' D-suffixed ones further down are parallel sets. Each property must reference its
                ' own column, since the names differ by only a letter.
                Return GetFieldString(Me(dt740_111.N3_CodComRColumn), dt740_111.N3_CodComRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_CodComRColumn), Value, dt740_111.N3_CodComRColumn.ColumnName)
            End Set
        End Property
        Public Property N3_ComRes() As String
            Get '"N3_ComRes", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_ComResColumn), dt740_111.N3_ComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_ComResColumn), Value, dt740_111.N3_ComResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the other N3 strings, no value list is enforced here, unlike N3_Sesso; any text
        ''' goes straight to SetField.
        ''' </summary>
        Public Property N3_ProRes() As String
            Get '"N3_ProRes", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_ProResColumn), dt740_111.N3_ProResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_ProResColumn), Value, dt740_111.N3_ProResColumn.ColumnName)
            End Set
        End Property
        Public Property N3_IndRes() As String
            Get '"N3_IndRes", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_IndResColumn), dt740_111.N3_IndResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_IndResColumn), Value, dt740_111.N3_IndResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This value is held as a String rather than a number, so leading zeros in the assigned
        ''' text are not lost by this property.
        ''' </summary>
        Public Property N3_CapRes() As String
            Get '"N3_CapRes", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_CapResColumn), dt740_111.N3_CapResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_CapResColumn), Value, dt740_111.N3_CapResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This starts the D-suffixed group, which mirrors the R-suffixed group above with the same
        ''' getter and setter shape on separate columns.
        ''' </summary>
        Public Property N3_CodComD() As String
            Get '"N3_CodComD", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_CodComDColumn), dt740_111.N3_CodComDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_CodComDColumn), Value, dt740_111.N3_CodComDColumn.ColumnName)
            End Set
        End Property
        Public Property N3_ComDom() As String
            Get '"N3_ComDom", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_ComDomColumn), dt740_111.N3_ComDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_ComDomColumn), Value, dt740_111.N3_ComDomColumn.ColumnName)
            End Set
        End Property
        Public Property N3_ProDom() As String
            Get '"N3_ProDom", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_ProDomColumn), dt740_111.N3_ProDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_ProDomColumn), Value, dt740_111.N3_ProDomColumn.ColumnName)
            End Set
        End Property
        Public Property N3_IndDom() As String
            Get '"N3_IndDom", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_IndDomColumn), dt740_111.N3_IndDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_IndDomColumn), Value, dt740_111.N3_IndDomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Kept as a String for the same reason as N3_CapRes, with no format check before SetField.
        ''' </summary>
        Public Property N3_CapDom() As String
            Get '"N3_CapDom", Tabella TBL_740_111
                Return GetFieldString(Me(dt740_111.N3_CapDomColumn), dt740_111.N3_CapDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_111.N3_CapDomColumn), Value, dt740_111.N3_CapDomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Unlike the N2 columns, N3_Quota is typed Decimal and read through GetFieldDec, so the
        ''' property itself never narrows a fractional value to Long.
        ''' </summary>
        Public Property N3_Quota() As Decimal
            Get '"N3_Quota", Tabella TBL_740_111
                ' As with the Long pairs, the plain read always passes False for the flag.
                Return GetFieldDec(Me(dt740_111.N3_QuotaColumn), dt740_111.N3_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' A Decimal such as 0.5 is passed to SetField without rounding by this property.
                SetField(Me(dt740_111.N3_QuotaColumn), Value, dt740_111.N3_QuotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_Quota(bolNegative As Boolean) As Decimal
            Get '"N3_Quota", Tabella TBL_740_111
                ' The flag is forwarded just as in the N2 overloads, but through GetFieldDec, so
                ' the flagged read keeps the Decimal type and matches the column the setter above
                ' writes.
                Return GetFieldDec(Me(dt740_111.N3_QuotaColumn), dt740_111.N3_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        '---------------------------
#End Region

    End Class

#End Region

End Class
