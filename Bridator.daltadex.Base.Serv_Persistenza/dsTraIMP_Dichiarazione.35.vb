' Exposes typed accessors on a row of the dtIMP_072 table inside the dsTraIMP_Dichiarazione
' dataset, so callers can read and write columns through properties instead of raw column lookups.
' Every getter takes the row's current value for a column and passes it, with the column's name,
' to a GetField helper inherited from DataRowBase that turns it into Int16, String or Long. Every
' setter hands the new value and the column name to the inherited SetField. Most Long columns also
' get a read-only overload that forwards a caller-chosen bolNegative flag. The properties share no
' state beyond the row itself, so they can be called in any order.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' Int16 column read through GetFieldShort, which takes no bolNegative flag, so this flag
        ''' has no read-only overload.
        ''' </summary>
        Public Property F122_IntPassDed_Flag() As Int16
            Get
                ' The row's indexer yields the stored Object for the column, and GetFieldShort
                ' does the conversion to Int16; the column name goes along with it, so the helper
                ' has a readable label for the field.
                Return Me.GetFieldShort(Me(dtIMP_072.F122_IntPassDed_FlagColumn), dtIMP_072.F122_IntPassDed_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The value is not converted or checked here; whatever SetField does with the
                ' Int16 and the column name is the whole write path, so any range or null rule
                ' lives in that helper.
                Me.SetField(Me(dtIMP_072.F122_IntPassDed_FlagColumn), Value, dtIMP_072.F122_IntPassDed_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler11 uses the same Int16 read and write path as F122_IntPassDed_Flag, with its own
        ''' column.
        ''' </summary>
        Public Property Filler11() As Int16
            Get
                Return Me.GetFieldShort(Me(dtIMP_072.Filler11Column), dtIMP_072.Filler11Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dtIMP_072.Filler11Column), Value, dtIMP_072.Filler11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First of the code and value pairs: a String code column followed by a Long value column
        ''' with the same number. Renumbering one side without the other would break the pairing
        ''' that callers see.
        ''' </summary>
        Public Property VarAumCod67() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_072.VarAumCod67Column), dtIMP_072.VarAumCod67Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIMP_072.VarAumCod67Column), Value, dtIMP_072.VarAumCod67Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The default getter for a Long column always passes False as the third argument. So
        ''' VarAumVal67 and VarAumVal67(False) return the same thing.
        ''' </summary>
        Public Property VarAumVal67() As Long
            Get
                ' Conversion from the stored Object to Long, and any handling of a DBNull value,
                ' is decided by GetFieldLong, not by this property.
                Return Me.GetFieldLong(Me(dtIMP_072.VarAumVal67Column), dtIMP_072.VarAumVal67Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go only through this parameterless property. The overload taking
                ' bolNegative is read-only, so a flagged read cannot be mirrored by a flagged
                ' write.
                Me.SetField(Me(dtIMP_072.VarAumVal67Column), Value, dtIMP_072.VarAumVal67Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB overloads the property by parameter list: VarAumVal67 uses the accessor above, and
        ''' VarAumVal67(True) lands here. The caller's flag is forwarded unchanged, so its effect on
        ''' the result is set entirely inside GetFieldLong.
        ''' </summary>
        Public ReadOnly Property VarAumVal67(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same column as the parameterless getter; the flag is the only
                ' difference between the two reads.
                Return (Me.GetFieldLong(Me(dtIMP_072.VarAumVal67Column), dtIMP_072.VarAumVal67Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Second code and value pair, built the same way as VarAumCod67 and VarAumVal67 but bound
        ''' to the columns numbered 68.
        ''' </summary>
        Public Property VarAumCod68() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_072.VarAumCod68Column), dtIMP_072.VarAumCod68Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIMP_072.VarAumCod68Column), Value, dtIMP_072.VarAumCod68Column.ColumnName)
            End Set
        End Property
        Public Property VarAumVal68() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.VarAumVal68Column), dtIMP_072.VarAumVal68Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.VarAumVal68Column), Value, dtIMP_072.VarAumVal68Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal68(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.VarAumVal68Column), dtIMP_072.VarAumVal68Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' VarDim pairs follow the VarAum layout: a String code, a Long value with a default getter
        ''' and setter, and a flag-taking read-only overload.
        ''' </summary>
        Public Property VarDimCod85() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_072.VarDimCod85Column), dtIMP_072.VarDimCod85Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIMP_072.VarDimCod85Column), Value, dtIMP_072.VarDimCod85Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal85() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.VarDimVal85Column), dtIMP_072.VarDimVal85Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.VarDimVal85Column), Value, dtIMP_072.VarDimVal85Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal85(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.VarDimVal85Column), dtIMP_072.VarDimVal85Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' A Long column with no companion code column. It still has the False-by-default getter
        ''' and the flag-forwarding overload.
        ''' </summary>
        Public Property AV_ImpSostC1() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.AV_ImpSostC1Column), dtIMP_072.AV_ImpSostC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.AV_ImpSostC1Column), Value, dtIMP_072.AV_ImpSostC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same forwarding as the other bolNegative overloads. Passing False gives exactly what
        ''' AV_ImpSostC1 without arguments returns.
        ''' </summary>
        Public ReadOnly Property AV_ImpSostC1(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.AV_ImpSostC1Column), dtIMP_072.AV_ImpSostC1Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Independent Long column following the AV_ImpSostC1 pattern. The two share no value, and
        ''' neither setter touches the other column.
        ''' </summary>
        Public Property AV_ImpSostTrust() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.AV_ImpSostTrustColumn), dtIMP_072.AV_ImpSostTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.AV_ImpSostTrustColumn), Value, dtIMP_072.AV_ImpSostTrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_ImpSostTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.AV_ImpSostTrustColumn), dtIMP_072.AV_ImpSostTrustColumn.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' First of three SvalCredPrec columns with the _Bil, _Fisc and _Diff suffixes. Each is
        ''' read and written on its own, and nothing here derives _Diff from the other two; setting
        ''' _Bil or _Fisc leaves _Diff as it was.
        ''' </summary>
        Public Property SvalCredPrec_Bil() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.SvalCredPrec_BilColumn), dtIMP_072.SvalCredPrec_BilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.SvalCredPrec_BilColumn), Value, dtIMP_072.SvalCredPrec_BilColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SvalCredPrec_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.SvalCredPrec_BilColumn), dtIMP_072.SvalCredPrec_BilColumn.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Second SvalCredPrec column, same accessor pattern as _Bil, stored in its own column.
        ''' </summary>
        Public Property SvalCredPrec_Fisc() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.SvalCredPrec_FiscColumn), dtIMP_072.SvalCredPrec_FiscColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.SvalCredPrec_FiscColumn), Value, dtIMP_072.SvalCredPrec_FiscColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SvalCredPrec_Fisc(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.SvalCredPrec_FiscColumn), dtIMP_072.SvalCredPrec_FiscColumn.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Stored column, not a computed one. It returns what was last set or loaded, even if _Bil
        ''' or _Fisc have changed since.
        ''' </summary>
        Public Property SvalCredPrec_Diff() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.SvalCredPrec_DiffColumn), dtIMP_072.SvalCredPrec_DiffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.SvalCredPrec_DiffColumn), Value, dtIMP_072.SvalCredPrec_DiffColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SvalCredPrec_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.SvalCredPrec_DiffColumn), dtIMP_072.SvalCredPrec_DiffColumn.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Plain Long column with the usual default getter, setter and flag-taking overload.
        ''' </summary>
        Public Property AccInd_VarCrediti() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.AccInd_VarCreditiColumn), dtIMP_072.AccInd_VarCreditiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.AccInd_VarCreditiColumn), Value, dtIMP_072.AccInd_VarCreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccInd_VarCrediti(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.AccInd_VarCreditiColumn), dtIMP_072.AccInd_VarCreditiColumn.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Another independent Long column; its overload below forwards the caller's flag in the
        ''' same way as the others.
        ''' </summary>
        Public Property PlusvDedCessAz() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.PlusvDedCessAzColumn), dtIMP_072.PlusvDedCessAzColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.PlusvDedCessAzColumn), Value, dtIMP_072.PlusvDedCessAzColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvDedCessAz(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.PlusvDedCessAzColumn), dtIMP_072.PlusvDedCessAzColumn.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' The VarAum pairs resume with number 69, after a run of single-value columns in between.
        ''' </summary>
        Public Property VarAumCod69() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_072.VarAumCod69Column), dtIMP_072.VarAumCod69Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIMP_072.VarAumCod69Column), Value, dtIMP_072.VarAumCod69Column.ColumnName)
            End Set
        End Property
        Public Property VarAumVal69() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.VarAumVal69Column), dtIMP_072.VarAumVal69Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.VarAumVal69Column), Value, dtIMP_072.VarAumVal69Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal69(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.VarAumVal69Column), dtIMP_072.VarAumVal69Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' The VarDim numbering here goes 86, 88, 89 and 91. Each number used has its own code
        ''' column and its own value column.
        ''' </summary>
        Public Property VarDimCod86() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_072.VarDimCod86Column), dtIMP_072.VarDimCod86Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIMP_072.VarDimCod86Column), Value, dtIMP_072.VarDimCod86Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal86() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.VarDimVal86Column), dtIMP_072.VarDimVal86Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.VarDimVal86Column), Value, dtIMP_072.VarDimVal86Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal86(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.VarDimVal86Column), dtIMP_072.VarDimVal86Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Code column numbered 88, paired with VarDimVal88 just below.
        ''' </summary>
        Public Property VarDimCod88() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_072.VarDimCod88Column), dtIMP_072.VarDimCod88Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIMP_072.VarDimCod88Column), Value, dtIMP_072.VarDimCod88Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal88() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.VarDimVal88Column), dtIMP_072.VarDimVal88Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.VarDimVal88Column), Value, dtIMP_072.VarDimVal88Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal88(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.VarDimVal88Column), dtIMP_072.VarDimVal88Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Pair numbered 89: a String code plus a Long value, written through separate setters, so
        ''' one can change without the other.
        ''' </summary>
        Public Property VarDimCod89() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_072.VarDimCod89Column), dtIMP_072.VarDimCod89Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIMP_072.VarDimCod89Column), Value, dtIMP_072.VarDimCod89Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal89() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.VarDimVal89Column), dtIMP_072.VarDimVal89Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.VarDimVal89Column), Value, dtIMP_072.VarDimVal89Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal89(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.VarDimVal89Column), dtIMP_072.VarDimVal89Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Long column outside the VarAum and VarDim pairs, with the same accessor trio as the
        ''' other Long columns.
        ''' </summary>
        Public Property S113_RecACEInnTot() As Long
            Get
                Return Me.GetFieldLong(Me(dtIMP_072.S113_RecACEInnTotColumn), dtIMP_072.S113_RecACEInnTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIMP_072.S113_RecACEInnTotColumn), Value, dtIMP_072.S113_RecACEInnTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative as given; S113_RecACEInnTot(False) equals the parameterless read.
        ''' </summary>
        Public ReadOnly Property S113_RecACEInnTot(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldLong(Me(dtIMP_072.S113_RecACEInnTotColumn), dtIMP_072.S113_RecACEInnTotColumn.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Last code column in this class, paired with VarDimVal91.
        ''' </summary>
        Public Property VarDimCod91() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_072.VarDimCod91Column), dtIMP_072.VarDimCod91Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIMP_072.VarDimCod91Column), Value, dtIMP_072.VarDimCod91Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Unlike the earlier Long columns, VarDimVal91 has only this read and write property and
        ''' no flag-taking overload. Callers can read it only the way the default getter does.
        ''' </summary>
        Public Property VarDimVal91() As Long
            Get
                ' GetFieldLong always gets False here, because no overload lets a caller choose
                ' the flag for this column.
                Return Me.GetFieldLong(Me(dtIMP_072.VarDimVal91Column), dtIMP_072.VarDimVal91Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Same write path as every other setter: the value and column name go straight to
                ' SetField.
                Me.SetField(Me(dtIMP_072.VarDimVal91Column), Value, dtIMP_072.VarDimVal91Column.ColumnName)
            End Set
        End Property
    End Class

End Class
