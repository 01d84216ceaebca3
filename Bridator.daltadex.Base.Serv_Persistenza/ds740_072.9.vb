' Exposes typed fields of one data row on top of the framework's DataRowBase, reading and writing
' each cell through the base helpers GetFieldlong, GetFieldShort, GetFieldString and SetField.
' Every cell is addressed through the column objects held by dt740_072, so the row depends on that
' table reference being set before any property is used. Most numeric fields come as a pair: a
' read/write Long property that always passes False as the sign flag, and a read-only overload
' that lets the caller choose the flag. Code fields are plain strings, and the single flag field
' is a Short with no sign option.
Partial Public Class ds740_072
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-only accessor for this column that passes the caller's bolNegative straight to
        ''' GetFieldlong. How the flag changes the returned Long is decided entirely inside the base
        ''' helper.
        ''' </summary>
        Public Overloads ReadOnly Property SpManutenzione(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) indexes the row by DataColumn and yields the raw cell object. The
                ' column name goes along with it, so the base helper gets both the value and its
                ' name in one call.
                Return MyBase.GetFieldlong(Me(Me.dt740_072.SpManutenzioneColumn), Me.dt740_072.SpManutenzioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The parameterless form is the normal read/write entry point. Reading it is the same call
        ''' as AltriAccSval(False), so the two always return the same value for the same cell.
        ''' </summary>
        Public Property AltriAccSval As Long
            Get
                ' Hard-coding False here keeps the plain getter on the same path as the overload
                ' called with False. Changing it would make the two forms disagree.
                Return MyBase.GetFieldlong(Me(Me.dt740_072.AltriAccSvalColumn), Me.dt740_072.AltriAccSvalColumn.ColumnName, False)
            End Get
            Set
                ' The setter itself assigns nothing; it hands the current cell expression, the new
                ' Long and the column name to SetField. If SetField declares its first parameter
                ' ByRef, Visual Basic writes the result back into the row cell after the call
                ' returns.
                MyBase.SetField(Me(Me.dt740_072.AltriAccSvalColumn), value, Me.dt740_072.AltriAccSvalColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overloading by parameter count lets callers write AltriAccSval(True) without a separate
        ''' property name. This form has no setter, so writes must go through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property AltriAccSval(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.AltriAccSvalColumn), Me.dt740_072.AltriAccSvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pair pattern as the fields above. For example, row.Art105_c1 and
        ''' row.Art105_c1(False) both call GetFieldlong with the Art105_c1 column and False.
        ''' </summary>
        Public Property Art105_c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.Art105_c1Column), Me.dt740_072.Art105_c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.Art105_c1Column), value, Me.dt740_072.Art105_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Art105_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.Art105_c1Column), Me.dt740_072.Art105_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the Long fields, this one has no sign-flag overload, and GetFieldShort takes only
        ''' the cell and its name.
        ''' </summary>
        Public Property Art106_c2_Flag As Short
            Get
                ' The getter returns Short, so the value is limited to -32768 through 32767.
                ' Callers holding an Integer must narrow it before assigning.
                Return MyBase.GetFieldShort(Me(Me.dt740_072.Art106_c2_FlagColumn), Me.dt740_072.Art106_c2_FlagColumn.ColumnName)
            End Get
            Set
                ' The same SetField call shape is used for Short, Long and String fields. Any type
                ' handling therefore happens inside the base class, based on the runtime type of
                ' the value passed.
                MyBase.SetField(Me(Me.dt740_072.Art106_c2_FlagColumn), value, Me.dt740_072.Art106_c2_FlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read/write Long accessor for the Art106_c2 column. The column is separate from the Short
        ''' flag column above, and the two properties do not read or update each other.
        ''' </summary>
        Public Property Art106_c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.Art106_c2Column), Me.dt740_072.Art106_c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.Art106_c2Column), value, Me.dt740_072.Art106_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Art106_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.Art106_c2Column), Me.dt740_072.Art106_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each getter reads its cell afresh on every call. The total is read from its own column
        ''' like any other field and is never computed here from the other properties.
        ''' </summary>
        Public Property AccSvalTOT As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.AccSvalTOTColumn), Me.dt740_072.AccSvalTOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.AccSvalTOTColumn), value, Me.dt740_072.AccSvalTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccSvalTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.AccSvalTOTColumn), Me.dt740_072.AccSvalTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same read/write plus flagged read-only pair. Both forms go through GetFieldlong with
        ''' this row's SpEccQuotaDedColumn.
        ''' </summary>
        Public Property SpEccQuotaDed As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.SpEccQuotaDedColumn), Me.dt740_072.SpEccQuotaDedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.SpEccQuotaDedColumn), value, Me.dt740_072.SpEccQuotaDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpEccQuotaDed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.SpEccQuotaDedColumn), Me.dt740_072.SpEccQuotaDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The stored value is whatever was last set through SetField. No range or sign check
        ''' happens in this class before the value is written.
        ''' </summary>
        Public Property DiffCambiAum As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.DiffCambiAumColumn), Me.dt740_072.DiffCambiAumColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.DiffCambiAumColumn), value, Me.dt740_072.DiffCambiAumColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiffCambiAum(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.DiffCambiAumColumn), Me.dt740_072.DiffCambiAumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Standard Long pair. Because the getter and setter name the same column object, a value
        ''' set here reads back through either overload.
        ''' </summary>
        Public Property CompPosDivAltri As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.CompPosDivAltriColumn), Me.dt740_072.CompPosDivAltriColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.CompPosDivAltriColumn), value, Me.dt740_072.CompPosDivAltriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompPosDivAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.CompPosDivAltriColumn), Me.dt740_072.CompPosDivAltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is a separate column from CompPosDivAltri, even though the names are similar.
        ''' Renaming a column in dt740_072 requires changing both its getter and setter lines
        ''' together.
        ''' </summary>
        Public Property CompPosDivALTA As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.CompPosDivALTAColumn), Me.dt740_072.CompPosDivALTAColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.CompPosDivALTAColumn), value, Me.dt740_072.CompPosDivALTAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompPosDivALTA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.CompPosDivALTAColumn), Me.dt740_072.CompPosDivALTAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same accessor pair as above. The column object comes from dt740_072 on each call and is
        ''' never cached in this row.
        ''' </summary>
        Public Property VarDivAum As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDivAumColumn), Me.dt740_072.VarDivAumColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarDivAumColumn), value, Me.dt740_072.VarDivAumColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDivAum(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDivAumColumn), Me.dt740_072.VarDivAumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for the QuoLeaseBk_03 column. The ColumnName passed to the base helper is read
        ''' from the column object at run time, so it stays in step with the table definition.
        ''' </summary>
        Public Property QuoLeaseBk_03 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.QuoLeaseBk_03Column), Me.dt740_072.QuoLeaseBk_03Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.QuoLeaseBk_03Column), value, Me.dt740_072.QuoLeaseBk_03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuoLeaseBk_03(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.QuoLeaseBk_03Column), Me.dt740_072.QuoLeaseBk_03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Standard read/write Long with a flagged read-only overload, bound to QuoPlusvCessColumn.
        ''' </summary>
        Public Property QuoPlusvCess As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.QuoPlusvCessColumn), Me.dt740_072.QuoPlusvCessColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.QuoPlusvCessColumn), value, Me.dt740_072.QuoPlusvCessColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuoPlusvCess(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.QuoPlusvCessColumn), Me.dt740_072.QuoPlusvCessColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern. The read-only overload below is the only way to pass True as the flag for
        ''' this column.
        ''' </summary>
        Public Property AltriEsPrec As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.AltriEsPrecColumn), Me.dt740_072.AltriEsPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.AltriEsPrecColumn), value, Me.dt740_072.AltriEsPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriEsPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.AltriEsPrecColumn), Me.dt740_072.AltriEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair bound to SpeTrasfContabColumn. It is independent of the SpeTrasfArt95c4 pair
        ''' that follows, which uses its own column.
        ''' </summary>
        Public Property SpeTrasfContab As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.SpeTrasfContabColumn), Me.dt740_072.SpeTrasfContabColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.SpeTrasfContabColumn), value, Me.dt740_072.SpeTrasfContabColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeTrasfContab(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.SpeTrasfContabColumn), Me.dt740_072.SpeTrasfContabColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair bound to SpeTrasfArt95c4Column, built with the same getter and setter shape as
        ''' the other numeric fields.
        ''' </summary>
        Public Property SpeTrasfArt95c4 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.SpeTrasfArt95c4Column), Me.dt740_072.SpeTrasfArt95c4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.SpeTrasfArt95c4Column), value, Me.dt740_072.SpeTrasfArt95c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeTrasfArt95c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.SpeTrasfArt95c4Column), Me.dt740_072.SpeTrasfArt95c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Code and value fields come in numbered pairs, VarAumCodNN as a String and VarAumValNN as
        ''' a Long. Each pair uses two separate columns, and neither property checks the other.
        ''' </summary>
        Public Property VarAumCod01 As String
            Get
                ' GetFieldString takes no sign flag, which is why no code field has an overload
                ' with parameters.
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarAumCod01Column), Me.dt740_072.VarAumCod01Column.ColumnName)
            End Get
            Set
                ' Strings go through the same SetField as numbers. No trimming, length check or
                ' format check happens in this class.
                MyBase.SetField(Me(Me.dt740_072.VarAumCod01Column), value, Me.dt740_072.VarAumCod01Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Numeric partner of VarAumCod01, with the usual pair of a plain getter and a flagged
        ''' read-only getter.
        ''' </summary>
        Public Property VarAumVal01 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarAumVal01Column), Me.dt740_072.VarAumVal01Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarAumVal01Column), value, Me.dt740_072.VarAumVal01Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload for VarAumVal01 that forwards bolNegative as given.
        ''' </summary>
        Public ReadOnly Property VarAumVal01(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarAumVal01Column), Me.dt740_072.VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The numbering continues with 03 after 01. Each suffix maps to its own column on
        ''' dt740_072, so the suffix must match in both the getter and the setter.
        ''' </summary>
        Public Property VarAumCod03 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarAumCod03Column), Me.dt740_072.VarAumCod03Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarAumCod03Column), value, Me.dt740_072.VarAumCod03Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long partner of VarAumCod03. Its read-only overload forwards the caller's flag.
        ''' </summary>
        Public Property VarAumVal03 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarAumVal03Column), Me.dt740_072.VarAumVal03Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarAumVal03Column), value, Me.dt740_072.VarAumVal03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarAumVal03Column), Me.dt740_072.VarAumVal03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String code for slot 04, read and written with the same column object in both accessors.
        ''' </summary>
        Public Property VarAumCod04 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarAumCod04Column), Me.dt740_072.VarAumCod04Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarAumCod04Column), value, Me.dt740_072.VarAumCod04Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long value for slot 04, following the same pattern as the earlier value slots.
        ''' </summary>
        Public Property VarAumVal04 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarAumVal04Column), Me.dt740_072.VarAumVal04Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarAumVal04Column), value, Me.dt740_072.VarAumVal04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarAumVal04Column), Me.dt740_072.VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String code for slot 05.
        ''' </summary>
        Public Property VarAumCod05 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarAumCod05Column), Me.dt740_072.VarAumCod05Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarAumCod05Column), value, Me.dt740_072.VarAumCod05Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long value for slot 05. The plain getter again fixes the flag at False.
        ''' </summary>
        Public Property VarAumVal05 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarAumVal05Column), Me.dt740_072.VarAumVal05Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.VarAumVal05Column), value, Me.dt740_072.VarAumVal05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarAumVal05Column), Me.dt740_072.VarAumVal05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String code for slot 06. It follows the same GetFieldString and SetField shape as the
        ''' other code fields.
        ''' </summary>
        Public Property VarAumCod06 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.VarAumCod06Column), Me.dt740_072.VarAumCod06Column.ColumnName)
            End Get
            Set
                ' As with every setter here, the new value, the current cell and the column name
                ' all go to SetField in one call.
                MyBase.SetField(Me(Me.dt740_072.VarAumCod06Column), value, Me.dt740_072.VarAumCod06Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
