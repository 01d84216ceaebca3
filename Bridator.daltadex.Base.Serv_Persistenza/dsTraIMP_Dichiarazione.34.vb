' Adds typed accessors to the _IMP_072Row row of the dsTraIMP_Dichiarazione dataset, one group per
' column of the table reached through dtIMP_072. Every accessor fetches its DataColumn from
' dtIMP_072, reads the raw cell through the DataRow indexer Me(column), and hands that value with
' the column's ColumnName to a helper inherited from DataRowBase. Each Decimal column has two
' accessors: a read-write property whose getter passes False to GetFieldDec, and a read-only
' overload that takes bolNegative and forwards the caller's flag instead. The string and Short
' columns have one accessor each, with no flag. The accessors share no state beyond the row's own
' cells, so they can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Read-write accessor for EccCreIres. Its getter fixes the flag at False, so code that
        ''' needs GetFieldDec called with True must use the overload below.
        ''' </summary>
        Public Overloads Property EccCreIres() As Decimal
            Get
                ' Me(column) yields the cell as an Object, and GetFieldDec turns it into a Decimal
                ' using the column name. How an empty or DBNull cell converts is therefore decided
                ' inside that helper, not here.
                Return Me.GetFieldDec(Me(dtIMP_072.EccCreIresColumn), dtIMP_072.EccCreIresColumn.ColumnName, False)
            End Get
            Set
                ' The write goes through SetField rather than a direct indexer assignment.
                ' SetField receives the current cell contents, the new value and the column name,
                ' so whatever that helper does on write also applies to this column.
                Me.SetField(Me(dtIMP_072.EccCreIresColumn), value, dtIMP_072.EccCreIresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overloads lets this parameterised read-only form share its name with the read-write
        ''' property. row.EccCreIres(True) resolves here, while row.EccCreIres with no argument
        ''' resolves to the property above.
        ''' </summary>
        Public Overloads ReadOnly Property EccCreIres(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Differs from the plain getter only in forwarding bolNegative unchanged.
                ' EccCreIres(False) therefore returns exactly what EccCreIres returns.
                Return Me.GetFieldDec(Me(dtIMP_072.EccCreIresColumn), dtIMP_072.EccCreIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each access looks up CredCessAttColumn on dtIMP_072 again, so the accessor always works
        ''' on whatever column object that member holds at the time of the call.
        ''' </summary>
        Public Overloads Property CredCessAtt() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.CredCessAttColumn), dtIMP_072.CredCessAttColumn.ColumnName, False)
            End Get
            Set
                ' The name string comes from ColumnName at each call rather than from a literal.
                ' Renaming the column only changes what dtIMP_072 exposes, and this code stays the
                ' same.
                Me.SetField(Me(dtIMP_072.CredCessAttColumn), value, dtIMP_072.CredCessAttColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only, since a flag has no meaning when writing. Assignments must use the
        ''' parameterless CredCessAtt.
        ''' </summary>
        Public Overloads ReadOnly Property CredCessAtt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.CredCessAttColumn), dtIMP_072.CredCessAttColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EccROLNoTras follows the same pair pattern: a read-write property with the flag fixed at
        ''' False, plus a flag-taking read-only overload.
        ''' </summary>
        Public Overloads Property EccROLNoTras() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.EccROLNoTrasColumn), dtIMP_072.EccROLNoTrasColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.EccROLNoTrasColumn), value, dtIMP_072.EccROLNoTrasColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property EccROLNoTras(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.EccROLNoTrasColumn), dtIMP_072.EccROLNoTrasColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ChkDiffArr is read with GetFieldString, which takes no flag, so this column has no
        ''' bolNegative overload. Its name pairs it with the Decimal ImpDiffArr below, but nothing
        ''' in this code links the two values.
        ''' </summary>
        Public Property ChkDiffArr() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_072.ChkDiffArrColumn), dtIMP_072.ChkDiffArrColumn.ColumnName)
            End Get
            Set
                ' Strings are stored through the same SetField used for Decimal columns, with the
                ' same argument order: current cell, new value, column name.
                Me.SetField(Me(dtIMP_072.ChkDiffArrColumn), value, dtIMP_072.ChkDiffArrColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ImpDiffArr is an ordinary Decimal pair. Setting it leaves ChkDiffArr untouched, so
        ''' callers that keep the two consistent must write both.
        ''' </summary>
        Public Overloads Property ImpDiffArr() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.ImpDiffArrColumn), dtIMP_072.ImpDiffArrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.ImpDiffArrColumn), value, dtIMP_072.ImpDiffArrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ImpDiffArr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.ImpDiffArrColumn), dtIMP_072.ImpDiffArrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' IntPassFinAltri uses the standard pair, with the plain getter reading with False.
        ''' </summary>
        Public Overloads Property IntPassFinAltri() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.IntPassFinAltriColumn), dtIMP_072.IntPassFinAltriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.IntPassFinAltriColumn), value, dtIMP_072.IntPassFinAltriColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property IntPassFinAltri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.IntPassFinAltriColumn), dtIMP_072.IntPassFinAltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' RisOp5Per, RisOp4Per, RisOp3Per and RisOp2Per are four parallel columns, each with its
        ''' own column member. A pair uses its column six times: twice in the getter, twice in the
        ''' setter and twice in the overload. Copying a block for a new column means changing all
        ''' six references.
        ''' </summary>
        Public Overloads Property RisOp5Per() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.RisOp5PerColumn), dtIMP_072.RisOp5PerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.RisOp5PerColumn), value, dtIMP_072.RisOp5PerColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RisOp5Per(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.RisOp5PerColumn), dtIMP_072.RisOp5PerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same shape as RisOp5Per, bound to RisOp4PerColumn.
        ''' </summary>
        Public Overloads Property RisOp4Per() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.RisOp4PerColumn), dtIMP_072.RisOp4PerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.RisOp4PerColumn), value, dtIMP_072.RisOp4PerColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RisOp4Per(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.RisOp4PerColumn), dtIMP_072.RisOp4PerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same shape, bound to RisOp3PerColumn.
        ''' </summary>
        Public Overloads Property RisOp3Per() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.RisOp3PerColumn), dtIMP_072.RisOp3PerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.RisOp3PerColumn), value, dtIMP_072.RisOp3PerColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RisOp3Per(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.RisOp3PerColumn), dtIMP_072.RisOp3PerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the RisOp run, bound to RisOp2PerColumn.
        ''' </summary>
        Public Overloads Property RisOp2Per() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.RisOp2PerColumn), dtIMP_072.RisOp2PerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.RisOp2PerColumn), value, dtIMP_072.RisOp2PerColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RisOp2Per(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.RisOp2PerColumn), dtIMP_072.RisOp2PerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EccRol4Per, EccRol3Per and EccRol2Per repeat the run pattern of the RisOp columns, each
        ''' bound to its own column member.
        ''' </summary>
        Public Overloads Property EccRol4Per() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.EccRol4PerColumn), dtIMP_072.EccRol4PerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.EccRol4PerColumn), value, dtIMP_072.EccRol4PerColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property EccRol4Per(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.EccRol4PerColumn), dtIMP_072.EccRol4PerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property EccRol3Per() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.EccRol3PerColumn), dtIMP_072.EccRol3PerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.EccRol3PerColumn), value, dtIMP_072.EccRol3PerColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property EccRol3Per(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.EccRol3PerColumn), dtIMP_072.EccRol3PerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A slip in pasting the wrong column member into one of these near-identical blocks would
        ''' compile cleanly, because every member has the same DataColumn type. Each block must be
        ''' checked against its own name.
        ''' </summary>
        Public Overloads Property EccRol2Per() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.EccRol2PerColumn), dtIMP_072.EccRol2PerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.EccRol2PerColumn), value, dtIMP_072.EccRol2PerColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property EccRol2Per(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.EccRol2PerColumn), dtIMP_072.EccRol2PerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The mixed case of EccRolPrecPEr matches the member EccRolPrecPErColumn. Visual Basic is
        ''' case-insensitive, so call sites written with different casing still bind to this
        ''' property.
        ''' </summary>
        Public Overloads Property EccRolPrecPEr() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.EccRolPrecPErColumn), dtIMP_072.EccRolPrecPErColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.EccRolPrecPErColumn), value, dtIMP_072.EccRolPrecPErColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property EccRolPrecPEr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.EccRolPrecPErColumn), dtIMP_072.EccRolPrecPErColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' IntAttNoTrasCons and IntAttTrasCons, below, are separate columns with the same accessor
        ''' shape. Writing one never changes the other.
        ''' </summary>
        Public Overloads Property IntAttNoTrasCons() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.IntAttNoTrasConsColumn), dtIMP_072.IntAttNoTrasConsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.IntAttNoTrasConsColumn), value, dtIMP_072.IntAttNoTrasConsColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property IntAttNoTrasCons(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.IntAttNoTrasConsColumn), dtIMP_072.IntAttNoTrasConsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Standard Decimal pair for IntAttTrasCons.
        ''' </summary>
        Public Overloads Property IntAttTrasCons() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.IntAttTrasConsColumn), dtIMP_072.IntAttTrasConsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.IntAttTrasConsColumn), value, dtIMP_072.IntAttTrasConsColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property IntAttTrasCons(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.IntAttTrasConsColumn), dtIMP_072.IntAttTrasConsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Int17062016_FlagCorr is read through GetFieldShort and, like ChkDiffArr, has a single
        ''' accessor with no flag. The Decimal Int17062016_Corr below gets the usual pair.
        ''' </summary>
        Public Property Int17062016_FlagCorr() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_072.Int17062016_FlagCorrColumn), dtIMP_072.Int17062016_FlagCorrColumn.ColumnName)
            End Get
            Set
                ' A Short is passed to SetField here, so this column's values are written in the
                ' same way as the Decimal and string columns.
                Me.SetField(Me(dtIMP_072.Int17062016_FlagCorrColumn), value, dtIMP_072.Int17062016_FlagCorrColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Plain Decimal accessor for Int17062016_Corr. Its value is independent of
        ''' Int17062016_FlagCorr, because neither accessor reads the other column.
        ''' </summary>
        Public Overloads Property Int17062016_Corr() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.Int17062016_CorrColumn), dtIMP_072.Int17062016_CorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.Int17062016_CorrColumn), value, dtIMP_072.Int17062016_CorrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Int17062016_Corr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.Int17062016_CorrColumn), dtIMP_072.Int17062016_CorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F122_ROLRes opens a group of four columns with the F122_ prefix. Each has the standard
        ''' pair, so F122_ROLRes(False) and F122_ROLRes return the same value.
        ''' </summary>
        Public Overloads Property F122_ROLRes() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.F122_ROLResColumn), dtIMP_072.F122_ROLResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.F122_ROLResColumn), value, dtIMP_072.F122_ROLResColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F122_ROLRes(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.F122_ROLResColumn), dtIMP_072.F122_ROLResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F122_IntPass and F122_IntPassDed, which follows, are separate cells. Nothing here
        ''' derives one from the other.
        ''' </summary>
        Public Overloads Property F122_IntPass() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.F122_IntPassColumn), dtIMP_072.F122_IntPassColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.F122_IntPassColumn), value, dtIMP_072.F122_IntPassColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F122_IntPass(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.F122_IntPassColumn), dtIMP_072.F122_IntPassColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property F122_IntPassDed() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.F122_IntPassDedColumn), dtIMP_072.F122_IntPassDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.F122_IntPassDedColumn), value, dtIMP_072.F122_IntPassDedColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-taking overload for F122_IntPassDed. It forwards bolNegative to GetFieldDec
        ''' unchanged.
        ''' </summary>
        Public Overloads ReadOnly Property F122_IntPassDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.F122_IntPassDedColumn), dtIMP_072.F122_IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F122_Ecc is the last F122_ column, with the same read-write property whose getter passes
        ''' False.
        ''' </summary>
        Public Overloads Property F122_Ecc() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.F122_EccColumn), dtIMP_072.F122_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtIMP_072.F122_EccColumn), value, dtIMP_072.F122_EccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last accessor of the row type. It reads F122_EccColumn with the caller's flag and, like
        ''' every overload here, cannot be assigned.
        ''' </summary>
        Public Overloads ReadOnly Property F122_Ecc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIMP_072.F122_EccColumn), dtIMP_072.F122_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
