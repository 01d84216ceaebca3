' Exposes the columns of one row of the 740_152 table as typed properties: string, Short and Long.
' Every getter indexes the row by the column object from dt740_152 and passes that cell, with the
' column's name, to a DataRowBase conversion helper (GetFieldString, GetFieldShort or
' GetFieldlong). Every setter hands the value, cell and column name to SetField. Three setters
' (Affitta, Old_TipoRid and New_TipoRid) first check the value against a fixed list; they show a
' message box instead of storing when the check fails. Most Long columns also have a read-only
' overload that forwards a Boolean flag to GetFieldlong.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_152
    Inherits DataSetBase


    Partial Public Class _740_152Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter reads the cell through the column object rather than by name, and also passes
        ''' the column's name to the helper. The setter has no validation, so whatever string
        ''' arrives, Nothing included, is handed straight to SetField.
        ''' </summary>
        Public Property CodSog() As String
            Get
                Return GetFieldString(Me(dt740_152.CodSogColumn), dt740_152.CodSogColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.CodSogColumn), value, dt740_152.CodSogColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like CodSog, this plain string column has no value check in the setter. The same holds
        ''' for CodFisImpr and SubInsImpr below.
        ''' </summary>
        Public Property NewIscritti() As String
            Get
                Return GetFieldString(Me(dt740_152.NewIscrittiColumn), dt740_152.NewIscrittiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.NewIscrittiColumn), value, dt740_152.NewIscrittiColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisImpr() As String
            Get
                Return GetFieldString(Me(dt740_152.CodFisImprColumn), dt740_152.CodFisImprColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.CodFisImprColumn), value, dt740_152.CodFisImprColumn.ColumnName)
            End Set
        End Property

        Public Property SubInsImpr() As String
            Get
                Return GetFieldString(Me(dt740_152.SubInsImprColumn), dt740_152.SubInsImprColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.SubInsImprColumn), value, dt740_152.SubInsImprColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only 0, 1 and 2 are accepted. Any other Short is refused with a message box, and the
        ''' cell keeps its previous value.
        ''' </summary>
        Public Property Affitta() As Short
            Get
                Return GetFieldShort(Me(dt740_152.AffittaColumn), dt740_152.AffittaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is a substring test on the text "0|1|2", not a list lookup. It still
                ' accepts exactly three values, because Short.ToString gives only digits with an
                ' optional minus, and the only all-digit substrings here are 0, 1 and 2. For
                ' example, 2 gives "2", which is found and stored. 12 gives "12" and -1 gives
                ' "-1"; neither is found, so both are refused.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' No exception is raised on rejection, so the caller's assignment appears to
                    ' succeed. Code that must know whether the value was stored has to read
                    ' Affitta back afterwards.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Affitta della tabella 740_152", value.ToString))
                Else
                    SetField(Me(dt740_152.AffittaColumn), value, dt740_152.AffittaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The lookup uses Array.IndexOf, which needs an exact, case-sensitive match. So "a", "A "
        ''' or "AB" are refused even though they resemble allowed codes. An empty string also skips
        ''' the check, because VB's &lt;&gt; treats "" and Nothing as equal.
        ''' </summary>
        Public Property Old_TipoRid() As String
            Get
                Return GetFieldString(Me(dt740_152.Old_TipoRidColumn), dt740_152.Old_TipoRidColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The allowed codes are a space, A and B, each matched as a whole list entry.
                ' New_TipoRid checks against the same list, so the two must be changed together. A
                ' Nothing value skips the check and is stored, so either field can be cleared by
                ' setting it to Nothing through its property.
                If value <> "" AndAlso Array.IndexOf(" |A|B".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Old_TipoRid della tabella 740_152", value.ToString))
                Else
                    SetField(Me(dt740_152.Old_TipoRidColumn), value, dt740_152.Old_TipoRidColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Uses the same " |A|B" list and the same short-circuit rule as Old_TipoRid, including the
        ''' exact, case-sensitive match.
        ''' </summary>
        Public Property New_TipoRid() As String
            Get
                Return GetFieldString(Me(dt740_152.New_TipoRidColumn), dt740_152.New_TipoRidColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Tracing the check: "B" splits out at index 2, so it is stored. "AB" gives -1, so
                ' the message is shown and nothing is stored. For "" the AndAlso stops at the
                ' first test, so IndexOf never runs and the empty value is written.
                If value <> "" AndAlso Array.IndexOf(" |A|B".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna New_TipoRid della tabella 740_152", value.ToString))
                Else
                    SetField(Me(dt740_152.New_TipoRidColumn), value, dt740_152.New_TipoRidColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The INPS string columns here and the next two are stored without any check, unlike the
        ''' coded columns above.
        ''' </summary>
        Public Property CodAzINPS() As String
            Get
                Return GetFieldString(Me(dt740_152.CodAzINPSColumn), dt740_152.CodAzINPSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.CodAzINPSColumn), value, dt740_152.CodAzINPSColumn.ColumnName)
            End Set
        End Property

        Public Property CodSedeINPS() As String
            Get
                Return GetFieldString(Me(dt740_152.CodSedeINPSColumn), dt740_152.CodSedeINPSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.CodSedeINPSColumn), value, dt740_152.CodSedeINPSColumn.ColumnName)
            End Set
        End Property

        Public Property SedeINPS() As String
            Get
                Return GetFieldString(Me(dt740_152.SedeINPSColumn), dt740_152.SedeINPSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.SedeINPSColumn), value, dt740_152.SedeINPSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Long column read through GetFieldlong. Writes go only through this parameterless
        ''' property.
        ''' </summary>
        Public Property Red16() As Long
            Get
                Return GetFieldlong(Me(dt740_152.Red16Column), dt740_152.Red16Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_152.Red16Column), value, dt740_152.Red16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of Red16 that VB picks when one Boolean argument is given. It reads
        ''' the same column and forwards bolNegative to GetFieldlong; what the flag changes is
        ''' decided by that helper. It has no setter, so Red16(x) = value will not compile.
        ''' </summary>
        Public ReadOnly Property Red16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_152.Red16Column), dt740_152.Red16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Short column with no allowed-value list. Unlike Affitta, any Short, negative ones
        ''' included, is passed to SetField.
        ''' </summary>
        Public Property CodiceRata() As Short
            Get
                Return GetFieldShort(Me(dt740_152.CodiceRataColumn), dt740_152.CodiceRataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_152.CodiceRataColumn), value, dt740_152.CodiceRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same unchecked Short pattern as CodiceRata.
        ''' </summary>
        Public Property CalcCodInps() As Short
            Get
                Return GetFieldShort(Me(dt740_152.CalcCodInpsColumn), dt740_152.CalcCodInpsColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_152.CalcCodInpsColumn), value, dt740_152.CalcCodInpsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A string column stored without validation.
        ''' </summary>
        Public Property CodiceINPS() As String
            Get
                Return GetFieldString(Me(dt740_152.CodiceINPSColumn), dt740_152.CodiceINPSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.CodiceINPSColumn), value, dt740_152.CodiceINPSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Old_MesiT1, Old_MesiC1, Old_Flag_MM and Old_Cal_Tot are all plain Short columns with no
        ''' range check in their setters.
        ''' </summary>
        Public Property Old_MesiT1() As Short
            Get
                Return GetFieldShort(Me(dt740_152.Old_MesiT1Column), dt740_152.Old_MesiT1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_152.Old_MesiT1Column), value, dt740_152.Old_MesiT1Column.ColumnName)
            End Set
        End Property

        Public Property Old_MesiC1() As Short
            Get
                Return GetFieldShort(Me(dt740_152.Old_MesiC1Column), dt740_152.Old_MesiC1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_152.Old_MesiC1Column), value, dt740_152.Old_MesiC1Column.ColumnName)
            End Set
        End Property

        Public Property Old_Flag_MM() As Short
            Get
                Return GetFieldShort(Me(dt740_152.Old_Flag_MMColumn), dt740_152.Old_Flag_MMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_152.Old_Flag_MMColumn), value, dt740_152.Old_Flag_MMColumn.ColumnName)
            End Set
        End Property

        Public Property Old_Cal_Tot() As Short
            Get
                Return GetFieldShort(Me(dt740_152.Old_Cal_TotColumn), dt740_152.Old_Cal_TotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_152.Old_Cal_TotColumn), value, dt740_152.Old_Cal_TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long columns from here on use the same pair of properties as Red16: a settable
        ''' parameterless one plus a read-only overload taking bolNegative. Both must keep pointing
        ''' at the same column object.
        ''' </summary>
        Public Property Old_TRedIvsQuo() As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_TRedIvsQuoColumn), dt740_152.Old_TRedIvsQuoColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_152.Old_TRedIvsQuoColumn), value, dt740_152.Old_TRedIvsQuoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads Old_TRedIvsQuo again, passing the flag through; there is no way to write through
        ''' this overload.
        ''' </summary>
        Public ReadOnly Property Old_TRedIvsQuo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_TRedIvsQuoColumn), dt740_152.Old_TRedIvsQuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike its Long neighbours, this column is read with GetFieldString, so callers get
        ''' text. They must convert it themselves before doing arithmetic with it.
        ''' </summary>
        Public Property Old_RedEffQuota() As String
            Get
                Return GetFieldString(Me(dt740_152.Old_RedEffQuotaColumn), dt740_152.Old_RedEffQuotaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.Old_RedEffQuotaColumn), value, dt740_152.Old_RedEffQuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Another Long column with a paired read-only overload below; both use
        ''' Old_TRedIvsQuoPerdColumn.
        ''' </summary>
        Public Property Old_TRedIvsQuoPerd() As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_TRedIvsQuoPerdColumn), dt740_152.Old_TRedIvsQuoPerdColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_152.Old_TRedIvsQuoPerdColumn), value, dt740_152.Old_TRedIvsQuoPerdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_TRedIvsQuoPerd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_TRedIvsQuoPerdColumn), dt740_152.Old_TRedIvsQuoPerdColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern, on Old_TRedImpresaColumn.
        ''' </summary>
        Public Property Old_TRedImpresa() As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_TRedImpresaColumn), dt740_152.Old_TRedImpresaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_152.Old_TRedImpresaColumn), value, dt740_152.Old_TRedImpresaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_TRedImpresa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_TRedImpresaColumn), dt740_152.Old_TRedImpresaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern, on Old_TRedIvsColumn.
        ''' </summary>
        Public Property Old_TRedIvs() As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_TRedIvsColumn), dt740_152.Old_TRedIvsColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_152.Old_TRedIvsColumn), value, dt740_152.Old_TRedIvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_TRedIvs(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_TRedIvsColumn), dt740_152.Old_TRedIvsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Old_Dal, Old_Al, Old_RDal and Old_RAl are string columns. Their setters do no format or
        ''' ordering check, so any text, including an empty string, is passed to SetField.
        ''' </summary>
        Public Property Old_Dal() As String
            Get
                Return GetFieldString(Me(dt740_152.Old_DalColumn), dt740_152.Old_DalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.Old_DalColumn), value, dt740_152.Old_DalColumn.ColumnName)
            End Set
        End Property

        Public Property Old_Al() As String
            Get
                Return GetFieldString(Me(dt740_152.Old_AlColumn), dt740_152.Old_AlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.Old_AlColumn), value, dt740_152.Old_AlColumn.ColumnName)
            End Set
        End Property

        Public Property Old_RDal() As String
            Get
                Return GetFieldString(Me(dt740_152.Old_RDalColumn), dt740_152.Old_RDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.Old_RDalColumn), value, dt740_152.Old_RDalColumn.ColumnName)
            End Set
        End Property

        Public Property Old_RAl() As String
            Get
                Return GetFieldString(Me(dt740_152.Old_RAlColumn), dt740_152.Old_RAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.Old_RAlColumn), value, dt740_152.Old_RAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column with the usual read-only overload; both read Old_RedCPBColumn.
        ''' </summary>
        Public Property Old_RedCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_RedCPBColumn), dt740_152.Old_RedCPBColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_152.Old_RedCPBColumn), value, dt740_152.Old_RedCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_RedCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_RedCPBColumn), dt740_152.Old_RedCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for Old_RedMistaCPBColumn; writes go only through the parameterless
        ''' property.
        ''' </summary>
        Public Property Old_RedMistaCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_RedMistaCPBColumn), dt740_152.Old_RedMistaCPBColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_152.Old_RedMistaCPBColumn), value, dt740_152.Old_RedMistaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_RedMistaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_152.Old_RedMistaCPBColumn), dt740_152.Old_RedMistaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read as a string through GetFieldString and stored unchecked, like Old_RedEffQuota.
        ''' </summary>
        Public Property Old_RedEffettivo() As String
            Get
                Return GetFieldString(Me(dt740_152.Old_RedEffettivoColumn), dt740_152.Old_RedEffettivoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_152.Old_RedEffettivoColumn), value, dt740_152.Old_RedEffettivoColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
