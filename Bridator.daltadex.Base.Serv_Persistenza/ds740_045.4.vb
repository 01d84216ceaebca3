' Exposes one row of the 740_045 table as typed numeric properties, so callers never index the row
' or convert cell values themselves. Each getter fetches the raw cell through the base row's Item
' indexer, using a column object taken from dt740_045. It then hands that cell and the column's
' name to the base helper for the property's type: GetFieldDec, GetFieldlong or GetFieldShort.
' Each setter sends the current cell, the new value and the column name to the base SetField, so
' every write goes through one base routine. Every field except N1_GGPer comes as a pair: a
' read-write property that passes False as the Boolean flag, and a read-only overload that lets
' the caller choose the flag.
Imports System
Imports System.Data
Imports System.Runtime.CompilerServices
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_045
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " _740_045Row "
    Partial Public Class _740_045Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


#Region " Property "

        ''' <summary>
        ''' The parameterless getter behaves exactly like N1_Quota(False), and it is the only way to
        ''' write this field, because the overload below is ReadOnly.
        ''' </summary>
        Public Property N1_Quota() As Decimal
            Get
                ' The same column object both indexes the row and supplies the name, so the two
                ' cannot drift apart if the column is renamed in the table definition.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_045.N1_QuotaColumn), Me.dt740_045.N1_QuotaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' SetField receives the value currently in the cell together with the new one, so
                ' keep writes routed through it rather than assigning Item directly, or whatever
                ' SetField applies is skipped.
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuotaColumn), value, Me.dt740_045.N1_QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells this overload apart from the parameterless N1_Quota by its argument
        ''' list: N1_Quota(True) passes True to GetFieldDec, while plain N1_Quota always passes
        ''' False.
        ''' </summary>
        Public ReadOnly Property N1_Quota(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_045.N1_QuotaColumn), Me.dt740_045.N1_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Held as Decimal, like N1_Quota and N1_QuoMaggAccCPB; these three are the only fields
        ''' read through GetFieldDec.
        ''' </summary>
        Public Property N1_QuotaPer() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_045.N1_QuotaPerColumn), Me.dt740_045.N1_QuotaPerColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuotaPerColumn), value, Me.dt740_045.N1_QuotaPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no setter here, so a value read with a chosen flag must be written back through
        ''' the parameterless N1_QuotaPer.
        ''' </summary>
        Public ReadOnly Property N1_QuotaPer(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_045.N1_QuotaPerColumn), Me.dt740_045.N1_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The only Short field, and the only one without a Boolean overload, since GetFieldShort
        ''' is called with just the cell and the column name.
        ''' </summary>
        Public Property N1_GGPer() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_045.N1_GGPerColumn), Me.dt740_045.N1_GGPerColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The value reaches SetField typed as Short, so the base overload is picked by
                ' that compile-time type, not by the column's declared type.
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_GGPerColumn), value, Me.dt740_045.N1_GGPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the first of the Long fields read through GetFieldlong. If the property type
        ''' changes, the helper must change with it, for example to GetFieldDec for Decimal, or the
        ''' getter no longer matches its return type.
        ''' </summary>
        Public Property N1_QuoImp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoImpColumn), Me.dt740_045.N1_QuoImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoImpColumn), value, Me.dt740_045.N1_QuoImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing the caller's flag through unchanged keeps this overload and the parameterless
        ''' getter identical whenever bolNegative is False.
        ''' </summary>
        Public ReadOnly Property N1_QuoImp(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoImpColumn), Me.dt740_045.N1_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write shape as N1_QuoImp: the getter fixes the flag at False and the setter
        ''' writes the Long through SetField.
        ''' </summary>
        Public Property N1_ReddEseZFU() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_ReddEseZFUColumn), Me.dt740_045.N1_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_ReddEseZFUColumn), value, Me.dt740_045.N1_ReddEseZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload; callers that need the flag set to True read here and still write
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property N1_ReddEseZFU(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_ReddEseZFUColumn), Me.dt740_045.N1_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads the N1_QuoRit column with the flag fixed at False.
        ''' </summary>
        Public Property N1_QuoRit() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoRitColumn), Me.dt740_045.N1_QuoRitColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The current cell is read before the write and passed to SetField, so it reflects
                ' whatever the row holds at the moment of the assignment.
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoRitColumn), value, Me.dt740_045.N1_QuoRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only difference from the getter above is that bolNegative comes from the caller
        ''' instead of being False.
        ''' </summary>
        Public ReadOnly Property N1_QuoRit(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoRitColumn), Me.dt740_045.N1_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern as the other Long fields: GetFieldlong on read, SetField on
        ''' write.
        ''' </summary>
        Public Property N1_QuoCre() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoCreColumn), Me.dt740_045.N1_QuoCreColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoCreColumn), value, Me.dt740_045.N1_QuoCreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of N1_QuoCre selected by its Boolean argument; it has no Set block.
        ''' </summary>
        Public ReadOnly Property N1_QuoCre(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoCreColumn), Me.dt740_045.N1_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column, helper and name all come from N1_UtiCreLimColumn; copying this block for a new
        ''' field means replacing all three references together.
        ''' </summary>
        Public Property N1_UtiCreLim() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_UtiCreLimColumn), Me.dt740_045.N1_UtiCreLimColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_UtiCreLimColumn), value, Me.dt740_045.N1_UtiCreLimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of N1_UtiCreLim; for a given bolNegative its value matches what the
        ''' parameterless getter returns when bolNegative is False.
        ''' </summary>
        Public ReadOnly Property N1_UtiCreLim(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_UtiCreLimColumn), Me.dt740_045.N1_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long field read with the flag False and written through SetField.
        ''' </summary>
        Public Property N1_EccImp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_EccImpColumn), Me.dt740_045.N1_EccImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_EccImpColumn), value, Me.dt740_045.N1_EccImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload passing the caller's flag to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N1_EccImp(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_EccImpColumn), Me.dt740_045.N1_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the fields above: the column object supplies both the cell and its name.
        ''' </summary>
        Public Property N1_AccVers() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_AccVersColumn), Me.dt740_045.N1_AccVersColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_AccVersColumn), value, Me.dt740_045.N1_AccVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Lets the caller choose the Boolean flag when reading N1_AccVers; writes still go through
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property N1_AccVers(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_AccVersColumn), Me.dt740_045.N1_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property name and the column-property name share the _Ires suffix, so the pairing
        ''' stays visible when matching fields to columns.
        ''' </summary>
        Public Property N1_QuoImp_Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoImp_IresColumn), Me.dt740_045.N1_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoImp_IresColumn), value, Me.dt740_045.N1_QuoImp_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for N1_QuoImp_Ires.
        ''' </summary>
        Public ReadOnly Property N1_QuoImp_Ires(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoImp_IresColumn), Me.dt740_045.N1_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long field with the same getter and setter shape as N1_QuoImp.
        ''' </summary>
        Public Property N1_QuoMin() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoMinColumn), Me.dt740_045.N1_QuoMinColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoMinColumn), value, Me.dt740_045.N1_QuoMinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller picks the flag; the value comes from the same column as the parameterless
        ''' getter.
        ''' </summary>
        Public ReadOnly Property N1_QuoMin(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoMinColumn), Me.dt740_045.N1_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Parallels N1_QuoMin with its own _Ires column; the two are read and written
        ''' independently.
        ''' </summary>
        Public Property N1_QuoMin_Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoMin_IresColumn), Me.dt740_045.N1_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoMin_IresColumn), value, Me.dt740_045.N1_QuoMin_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for N1_QuoMin_Ires.
        ''' </summary>
        Public ReadOnly Property N1_QuoMin_Ires(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoMin_IresColumn), Me.dt740_045.N1_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads with the flag False and writes through the base SetField.
        ''' </summary>
        Public Property N1_DiCuiNoUti() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_DiCuiNoUtiColumn), Me.dt740_045.N1_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_DiCuiNoUtiColumn), value, Me.dt740_045.N1_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload whose Boolean argument is forwarded unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N1_DiCuiNoUti(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_DiCuiNoUtiColumn), Me.dt740_045.N1_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long field following the standard pair: read-write here, flag-taking read-only below.
        ''' </summary>
        Public Property N1_ACE() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_ACEColumn), Me.dt740_045.N1_ACEColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_ACEColumn), value, Me.dt740_045.N1_ACEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N1_ACE.
        ''' </summary>
        Public ReadOnly Property N1_ACE(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_ACEColumn), Me.dt740_045.N1_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes the N1_ImpContrEst column through the base helpers.
        ''' </summary>
        Public Property N1_ImpContrEst() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_ImpContrEstColumn), Me.dt740_045.N1_ImpContrEstColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_ImpContrEstColumn), value, Me.dt740_045.N1_ImpContrEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong; it has no Set block.
        ''' </summary>
        Public ReadOnly Property N1_ImpContrEst(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_ImpContrEstColumn), Me.dt740_045.N1_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of the CPB-suffixed fields; all of them except N1_QuoMaggAccCPB are Long and use
        ''' GetFieldlong.
        ''' </summary>
        Public Property N1_QuoRedImpSostCPB() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoRedImpSostCPBColumn), Me.dt740_045.N1_QuoRedImpSostCPBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoRedImpSostCPBColumn), value, Me.dt740_045.N1_QuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read of N1_QuoRedImpSostCPB.
        ''' </summary>
        Public ReadOnly Property N1_QuoRedImpSostCPB(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoRedImpSostCPBColumn), Me.dt740_045.N1_QuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern as N1_QuoRedImpSostCPB, but bound to its own column.
        ''' </summary>
        Public Property N1_QuoImpSostCPB() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoImpSostCPBColumn), Me.dt740_045.N1_QuoImpSostCPBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoImpSostCPBColumn), value, Me.dt740_045.N1_QuoImpSostCPBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload forwarding the caller's flag.
        ''' </summary>
        Public ReadOnly Property N1_QuoImpSostCPB(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoImpSostCPBColumn), Me.dt740_045.N1_QuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long field read through GetFieldlong with the flag False.
        ''' </summary>
        Public Property N1_QuoRedEffettCPB() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoRedEffettCPBColumn), Me.dt740_045.N1_QuoRedEffettCPBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoRedEffettCPBColumn), value, Me.dt740_045.N1_QuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller chooses the Boolean flag; writes go through the parameterless
        ''' N1_QuoRedEffettCPB.
        ''' </summary>
        Public ReadOnly Property N1_QuoRedEffettCPB(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoRedEffettCPBColumn), Me.dt740_045.N1_QuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the other CPB fields: GetFieldlong on read, SetField on write.
        ''' </summary>
        Public Property N1_QuoSogliaCPB() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoSogliaCPBColumn), Me.dt740_045.N1_QuoSogliaCPBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoSogliaCPBColumn), value, Me.dt740_045.N1_QuoSogliaCPBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for N1_QuoSogliaCPB.
        ''' </summary>
        Public ReadOnly Property N1_QuoSogliaCPB(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_QuoSogliaCPBColumn), Me.dt740_045.N1_QuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike its CPB neighbours this field is Decimal and uses GetFieldDec, so code that moves
        ''' values between it and the Long CPB fields must convert explicitly.
        ''' </summary>
        Public Property N1_QuoMaggAccCPB() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_045.N1_QuoMaggAccCPBColumn), Me.dt740_045.N1_QuoMaggAccCPBColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_QuoMaggAccCPBColumn), value, Me.dt740_045.N1_QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal flag overload; bolNegative goes to GetFieldDec rather than GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N1_QuoMaggAccCPB(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_045.N1_QuoMaggAccCPBColumn), Me.dt740_045.N1_QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Back to Long through GetFieldlong; the column property carries the same _Ires suffix as
        ''' the property.
        ''' </summary>
        Public Property N1_RedEffettCPB_Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_RedEffettCPB_IresColumn), Me.dt740_045.N1_RedEffettCPB_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_045.N1_RedEffettCPB_IresColumn), value, Me.dt740_045.N1_RedEffettCPB_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for N1_RedEffettCPB_Ires, forwarding the caller's flag unchanged.
        ''' </summary>
        Public ReadOnly Property N1_RedEffettCPB_Ires(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_045.N1_RedEffettCPB_IresColumn), Me.dt740_045.N1_RedEffettCPB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class
#End Region
End Class
