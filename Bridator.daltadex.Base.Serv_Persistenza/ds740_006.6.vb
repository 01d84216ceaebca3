' Adds typed accessors to a row of the dataset's 740_006 table, and each one reads or writes a
' single column through helpers inherited from DataRowBase. Every getter passes two things to
' GetFieldlong, GetFieldDec or GetFieldString: the cell's current value, fetched with the DataRow
' indexer keyed by the column object, and that column's name. Every setter hands the cell, the new
' value and the column name to the generic SetField. Numeric columns come in pairs: a read/write
' property that fixes bolNegative to False, and a read-only overload that lets the caller choose
' it. Text columns have only the read/write form, and all column objects come from the dt740_006
' member.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits DataSetBase


    Partial Public Class _740_006Row
        Inherits DataRowBase


        ''' <summary>
        ''' Parameterless accessor, so it is the one that data binding and plain assignments reach.
        ''' Reading it returns the same as UtileEserc(False), because the getter hard-codes that
        ''' flag.
        ''' </summary>
        Public Property UtileEserc() As Long
            Get
                ' Me(column) yields the cell as Object, which may be DBNull for an unset cell. The
                ' helper also gets the column name, so any conversion or reporting it does can
                ' refer to the column.
                Return Me.GetFieldlong(Me(Me.dt740_006.UtileEsercColumn), Me.dt740_006.UtileEsercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField is called with Of Long, which pins the stored value to the property's
                ' type. Callers therefore cannot push another numeric type into the cell through
                ' this property.
                Me.SetField(Of Long)(Me(Me.dt740_006.UtileEsercColumn), value, Me.dt740_006.UtileEsercColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloading by parameter lets callers choose the bolNegative flag. It is ReadOnly, so
        ''' every write to this column still goes through the parameterless UtileEserc.
        ''' </summary>
        Public ReadOnly Property UtileEserc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.UtileEsercColumn), Me.dt740_006.UtileEsercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write and overload pairing as UtileEserc. A change to how this column is read
        ''' has to be made in both getters, or the two forms will disagree.
        ''' </summary>
        Public Property PerditaEserc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerditaEsercColumn), Me.dt740_006.PerditaEsercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.PerditaEsercColumn), value, Me.dt740_006.PerditaEsercColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's flag straight to GetFieldlong. With False it is equivalent to the
        ''' parameterless PerditaEserc getter.
        ''' </summary>
        Public ReadOnly Property PerditaEserc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerditaEsercColumn), Me.dt740_006.PerditaEsercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text column read with GetFieldString, which takes no bolNegative flag. That is why IAS
        ''' has no read-only overload, unlike the numeric columns.
        ''' </summary>
        Public Property IAS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.IASColumn), Me.dt740_006.IASColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The new string and the column name go to SetField(Of String). The type argument
                ' matches the property, so no implicit conversion happens here even though Option
                ' Strict is Off.
                Me.SetField(Of String)(Me(Me.dt740_006.IASColumn), value, Me.dt740_006.IASColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read and written exactly like IAS, with no flag and no overload.
        ''' </summary>
        Public Property Rim() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.RimColumn), Me.dt740_006.RimColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_006.RimColumn), value, Me.dt740_006.RimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Another text column. Only the column object and name differ from Rim.
        ''' </summary>
        Public Property Ope() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.OpeColumn), Me.dt740_006.OpeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_006.OpeColumn), value, Me.dt740_006.OpeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Att1094 is text, while SocAgr1094 further down is a separate Long column. The two are
        ''' never linked by this code.
        ''' </summary>
        Public Property Att1094() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.Att1094Column), Me.dt740_006.Att1094Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_006.Att1094Column), value, Me.dt740_006.Att1094Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Decimal column in the row. It is read with GetFieldDec and written with
        ''' SetField(Of Decimal), so a fractional part survives, whereas the Long properties hold
        ''' whole numbers only.
        ''' </summary>
        Public Property QuotaImpresa() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_006.QuotaImpresaColumn), Me.dt740_006.QuotaImpresaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writing through the Long accessors instead would need a narrowing conversion,
                ' which Option Strict Off would allow without warning. Keeping the Decimal type
                ' here avoids that.
                Me.SetField(Of Decimal)(Me(Me.dt740_006.QuotaImpresaColumn), value, Me.dt740_006.QuotaImpresaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of the flagged Long overloads, passing bolNegative on to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property QuotaImpresa(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_006.QuotaImpresaColumn), Me.dt740_006.QuotaImpresaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text column with the plain read/write pattern.
        ''' </summary>
        Public Property AzCong() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.AzCongColumn), Me.dt740_006.AzCongColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_006.AzCongColumn), value, Me.dt740_006.AzCongColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Text column. Its getter and setter use the same column object, so a read after a write
        ''' returns what the string helper makes of the stored value.
        ''' </summary>
        Public Property ImpFam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.ImpFamColumn), Me.dt740_006.ImpFamColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_006.ImpFamColumn), value, Me.dt740_006.ImpFamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the text-only columns. The remaining properties are all Long pairs.
        ''' </summary>
        Public Property RegContrSucc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.RegContrSuccColumn), Me.dt740_006.RegContrSuccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_006.RegContrSuccColumn), value, Me.dt740_006.RegContrSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of four CompPos_ columns. Each one maps to its own cell, and nothing here derives
        ''' one from another.
        ''' </summary>
        Public Property CompPos_AmmortUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CompPos_AmmortUnicoColumn), Me.dt740_006.CompPos_AmmortUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.CompPos_AmmortUnicoColumn), value, Me.dt740_006.CompPos_AmmortUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_AmmortUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CompPos_AmmortUnicoColumn), Me.dt740_006.CompPos_AmmortUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Independent Long column, handled exactly like CompPos_AmmortUnico.
        ''' </summary>
        Public Property CompPos_RettifUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CompPos_RettifUnicoColumn), Me.dt740_006.CompPos_RettifUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.CompPos_RettifUnicoColumn), value, Me.dt740_006.CompPos_RettifUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_RettifUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CompPos_RettifUnicoColumn), Me.dt740_006.CompPos_RettifUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Independent Long column in the CompPos_ group, with the same pairing of a read/write
        ''' form and a flagged read-only form.
        ''' </summary>
        Public Property CompPos_AccantUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CompPos_AccantUnicoColumn), Me.dt740_006.CompPos_AccantUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.CompPos_AccantUnicoColumn), value, Me.dt740_006.CompPos_AccantUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_AccantUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CompPos_AccantUnicoColumn), Me.dt740_006.CompPos_AccantUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CompPos_TotUnico is stored as its own column, not computed from the other three CompPos_
        ''' values in this class. Setting the parts does not update it.
        ''' </summary>
        Public Property CompPos_TotUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CompPos_TotUnicoColumn), Me.dt740_006.CompPos_TotUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.CompPos_TotUnicoColumn), value, Me.dt740_006.CompPos_TotUnicoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the stored total. It reads the cell only and adds nothing up.
        ''' </summary>
        Public ReadOnly Property CompPos_TotUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CompPos_TotUnicoColumn), Me.dt740_006.CompPos_TotUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PlusvAut_c1 and PlusvAut below are two distinct columns, each with its own column object
        ''' and name.
        ''' </summary>
        Public Property PlusvAut_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PlusvAut_c1Column), Me.dt740_006.PlusvAut_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.PlusvAut_c1Column), value, Me.dt740_006.PlusvAut_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PlusvAut_c1Column), Me.dt740_006.PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Separate from PlusvAut_c1. Writing one leaves the other cell unchanged.
        ''' </summary>
        Public Property PlusvAut() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PlusvAutColumn), Me.dt740_006.PlusvAutColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.PlusvAutColumn), value, Me.dt740_006.PlusvAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PlusvAutColumn), Me.dt740_006.PlusvAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair following the same pattern. The flagged overload is the only way to read this
        ''' column with bolNegative set to True.
        ''' </summary>
        Public Property ContrAut() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ContrAutColumn), Me.dt740_006.ContrAutColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.ContrAutColumn), value, Me.dt740_006.ContrAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ContrAutColumn), Me.dt740_006.ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column with a read/write form and a read-only flagged form, like the others.
        ''' </summary>
        Public Property CompStra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CompStraColumn), Me.dt740_006.CompStraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.CompStraColumn), value, Me.dt740_006.CompStraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompStra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.CompStraColumn), Me.dt740_006.CompStraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern. Like every setter here, it writes through SetField rather than
        ''' assigning the indexer directly, so whatever DataRowBase does in SetField applies to this
        ''' column too.
        ''' </summary>
        Public Property TonnageTax() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.TonnageTaxColumn), Me.dt740_006.TonnageTaxColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.TonnageTaxColumn), value, Me.dt740_006.TonnageTaxColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TonnageTax(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.TonnageTaxColumn), Me.dt740_006.TonnageTaxColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SocAgr1093 and SocAgr1094 are parallel Long columns accessed identically.
        ''' </summary>
        Public Property SocAgr1093() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SocAgr1093Column), Me.dt740_006.SocAgr1093Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.SocAgr1093Column), value, Me.dt740_006.SocAgr1093Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SocAgr1093(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SocAgr1093Column), Me.dt740_006.SocAgr1093Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Companion of SocAgr1093, backed by SocAgr1094Column.
        ''' </summary>
        Public Property SocAgr1094() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SocAgr1094Column), Me.dt740_006.SocAgr1094Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.SocAgr1094Column), value, Me.dt740_006.SocAgr1094Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SocAgr1094(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SocAgr1094Column), Me.dt740_006.SocAgr1094Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair. The parameterless getter again fixes bolNegative to False.
        ''' </summary>
        Public Property Agriturismo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.AgriturismoColumn), Me.dt740_006.AgriturismoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.AgriturismoColumn), value, Me.dt740_006.AgriturismoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Agriturismo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.AgriturismoColumn), Me.dt740_006.AgriturismoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair with the same read/write and flagged-read structure.
        ''' </summary>
        Public Property RedDetAltro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.RedDetAltroColumn), Me.dt740_006.RedDetAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.RedDetAltroColumn), value, Me.dt740_006.RedDetAltroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedDetAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.RedDetAltroColumn), Me.dt740_006.RedDetAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair. Its setter always stores a Long through SetField(Of Long).
        ''' </summary>
        Public Property ReddTerreni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddTerreniColumn), Me.dt740_006.ReddTerreniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.ReddTerreniColumn), value, Me.dt740_006.ReddTerreniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddTerreni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddTerreniColumn), Me.dt740_006.ReddTerreniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last column of the row, following the standard Long pair.
        ''' </summary>
        Public Property ReddFabb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddFabbColumn), Me.dt740_006.ReddFabbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_006.ReddFabbColumn), value, Me.dt740_006.ReddFabbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of ReddFabb. It passes the caller's bolNegative unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ReddFabb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ReddFabbColumn), Me.dt740_006.ReddFabbColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
