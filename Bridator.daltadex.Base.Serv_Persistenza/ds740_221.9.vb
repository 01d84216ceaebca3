' Gives typed read and write access to the cells of one row of the dt740_221 table, as part of a
' partial row class nested in the partial dataset class. Each property fetches the raw cell with
' Me(column) and passes it, with that column's name, to a helper inherited from DataRowBase, so
' conversion and empty-value handling are done in the base class, not here. Most Decimal columns
' come in pairs: a read/write property that always passes False as bolNegative, and a read-only
' overload that lets the caller choose the flag. Int16 and String columns have only the read/write
' form, and every setter goes through SetField(Of T) with the property's own type. Option Strict
' Off lets this file use late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221
    Inherits DataSetBase

    Partial Public Class _740_221Row
        Inherits DataRowBase

        ''' <summary>
        ''' bolNegative is passed unchanged to GetFieldDec, and what it does to the returned amount
        ''' is decided there. For LD457 only this read-only form is declared in this file.
        ''' </summary>
        Public ReadOnly Property LD457_LDPensOrfNoCI(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The cell is looked up by its DataColumn object, not by name, so the lookup keeps
                ' working as long as dt740_221 exposes that column. The column name is passed as a
                ' separate argument to the helper.
                Return MyBase.GetFieldDec(Me(dt740_221.LD457_LDPensOrfNoCIColumn), dt740_221.LD457_LDPensOrfNoCIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Int16 column has no bolNegative overload, because GetFieldShort takes no such flag.
        ''' </summary>
        Public Property LD458_GiorniMar As Int16
            Get
                ' GetFieldShort receives the untyped cell object and returns an Int16, so what an
                ' empty cell becomes is set by DataRowBase.
                Return MyBase.GetFieldShort(Me(dt740_221.LD458_GiorniMarColumn), dt740_221.LD458_GiorniMarColumn.ColumnName)
            End Get
            Set(value As Int16)
                ' The explicit Of Int16 fixes the type written to the column. Under Option Strict
                ' Off, an Integer of 40000 assigned to this property is narrowed at the call site
                ' and overflows, because Int16 stops at 32767, so SetField never runs.
                MyBase.SetField(Of Int16)(Me(dt740_221.LD458_GiorniMarColumn), value, dt740_221.LD458_GiorniMarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter makes the same call as LD459_AltriRed(False), so row.LD459_AltriRed and
        ''' row.LD459_AltriRed(False) always return the same Decimal.
        ''' </summary>
        Public Property LD459_AltriRed As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD459_AltriRedColumn), dt740_221.LD459_AltriRedColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Writes go through the base SetField, not straight into the DataRow indexer, so
                ' any checks the base class applies on write also apply here.
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD459_AltriRedColumn), value, dt740_221.LD459_AltriRedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows this overload because its parameter list differs from the read/write form.
        ''' Since it is ReadOnly, assigning a value must use the form without arguments.
        ''' </summary>
        Public ReadOnly Property LD459_AltriRed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD459_AltriRedColumn), dt740_221.LD459_AltriRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Int16 column uses the same read and write path as LD458_GiorniMar, with no flag
        ''' overload.
        ''' </summary>
        Public Property LD461_GGPens As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_221.LD461_GGPensColumn), dt740_221.LD461_GGPensColumn.ColumnName)
            End Get
            Set(value As Int16)
                ' Of Int16 keeps the stored type in step with what GetFieldShort hands back on the
                ' next read.
                MyBase.SetField(Of Int16)(Me(dt740_221.LD461_GGPensColumn), value, dt740_221.LD461_GGPensColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This String column is read without a flag, so its text comes back as GetFieldString
        ''' shapes it.
        ''' </summary>
        Public Property LD466_Anno As String
            Get
                Return MyBase.GetFieldString(Me(dt740_221.LD466_AnnoColumn), dt740_221.LD466_AnnoColumn.ColumnName)
            End Get
            Set(value As String)
                ' The value is stored as given. This property does no trimming, padding or length
                ' check.
                MyBase.SetField(Of String)(Me(dt740_221.LD466_AnnoColumn), value, dt740_221.LD466_AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This pair has the same shape as LD459_AltriRed: the plain getter hard-codes False, and
        ''' the overload below forwards the caller's flag.
        ''' </summary>
        Public Property LD467_Ecced As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD467_EccedColumn), dt740_221.LD467_EccedColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD467_EccedColumn), value, dt740_221.LD467_EccedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Pass True or False to control the flag. Passing False gives the same result as the
        ''' read/write property above.
        ''' </summary>
        Public ReadOnly Property LD467_Ecced(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD467_EccedColumn), dt740_221.LD467_EccedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column has the same pair shape. Writes land in the LD468_Ritenute column only, and
        ''' nothing here mirrors them into the total columns further down.
        ''' </summary>
        Public Property LD468_Ritenute As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD468_RitenuteColumn), dt740_221.LD468_RitenuteColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD468_RitenuteColumn), value, dt740_221.LD468_RitenuteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD468_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD468_RitenuteColumn), dt740_221.LD468_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LD469_IrpefSost and LD470_IrpefTratSost are separate columns. Setting one never changes
        ''' the other in this class.
        ''' </summary>
        Public Property LD469_IrpefSost As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD469_IrpefSostColumn), dt740_221.LD469_IrpefSostColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD469_IrpefSostColumn), value, dt740_221.LD469_IrpefSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD469_IrpefSost(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD469_IrpefSostColumn), dt740_221.LD469_IrpefSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column has the same pair shape. The getter passes False, so its result matches
        ''' LD470_IrpefTratSost(False).
        ''' </summary>
        Public Property LD470_IrpefTratSost As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD470_IrpefTratSostColumn), dt740_221.LD470_IrpefTratSostColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD470_IrpefTratSostColumn), value, dt740_221.LD470_IrpefTratSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD470_IrpefTratSost(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD470_IrpefTratSostColumn), dt740_221.LD470_IrpefTratSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The read/write getter and the read-only overload below differ only in where the
        ''' bolNegative argument comes from.
        ''' </summary>
        Public Property LD471_IrpefDip As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD471_IrpefDipColumn), dt740_221.LD471_IrpefDipColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD471_IrpefDipColumn), value, dt740_221.LD471_IrpefDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD471_IrpefDip(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD471_IrpefDipColumn), dt740_221.LD471_IrpefDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This String column is stored and read back as text, with no conversion in this class.
        ''' </summary>
        Public Property LD472_ApplMaggRit As String
            Get
                Return MyBase.GetFieldString(Me(dt740_221.LD472_ApplMaggRitColumn), dt740_221.LD472_ApplMaggRitColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Of String)(Me(dt740_221.LD472_ApplMaggRitColumn), value, dt740_221.LD472_ApplMaggRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is another String column on the same path as LD472_ApplMaggRit.
        ''' </summary>
        Public Property LD473_CasiPar As String
            Get
                Return MyBase.GetFieldString(Me(dt740_221.LD473_CasiParColumn), dt740_221.LD473_CasiParColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Of String)(Me(dt740_221.LD473_CasiParColumn), value, dt740_221.LD473_CasiParColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' LD474_ErogNat and LD474_Benefit share a numeric prefix but are bound to different column
        ''' objects, so each keeps its own value.
        ''' </summary>
        Public Property LD474_ErogNat As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD474_ErogNatColumn), dt740_221.LD474_ErogNatColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD474_ErogNatColumn), value, dt740_221.LD474_ErogNatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD474_ErogNat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD474_ErogNatColumn), dt740_221.LD474_ErogNatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LD475_BonCarb and LD475_FigliCarico also share a prefix but read and write distinct
        ''' columns.
        ''' </summary>
        Public Property LD475_BonCarb As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD475_BonCarbColumn), dt740_221.LD475_BonCarbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD475_BonCarbColumn), value, dt740_221.LD475_BonCarbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD475_BonCarb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD475_BonCarbColumn), dt740_221.LD475_BonCarbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the second LD474 column. Because it uses LD474_BenefitColumn, writing it leaves
        ''' LD474_ErogNat unchanged.
        ''' </summary>
        Public Property LD474_Benefit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD474_BenefitColumn), dt740_221.LD474_BenefitColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD474_BenefitColumn), value, dt740_221.LD474_BenefitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD474_Benefit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD474_BenefitColumn), dt740_221.LD474_BenefitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column is typed Decimal, so fractional values are stored and returned as given,
        ''' with no rounding here.
        ''' </summary>
        Public Property LD475_FigliCarico As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD475_FigliCaricoColumn), dt740_221.LD475_FigliCaricoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD475_FigliCaricoColumn), value, dt740_221.LD475_FigliCaricoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD475_FigliCarico(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD475_FigliCaricoColumn), dt740_221.LD475_FigliCaricoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column has the same pair shape. The plain getter passes False, so it equals
        ''' LD476_SomRestNetRit(False).
        ''' </summary>
        Public Property LD476_SomRestNetRit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD476_SomRestNetRitColumn), dt740_221.LD476_SomRestNetRitColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD476_SomRestNetRitColumn), value, dt740_221.LD476_SomRestNetRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD476_SomRestNetRit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD476_SomRestNetRitColumn), dt740_221.LD476_SomRestNetRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Decimal column has a read/write property and a read-only flag overload, like the
        ''' others.
        ''' </summary>
        Public Property LD477_IndDisNASPI As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD477_IndDisNASPIColumn), dt740_221.LD477_IndDisNASPIColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD477_IndDisNASPIColumn), value, dt740_221.LD477_IndDisNASPIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD477_IndDisNASPI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD477_IndDisNASPIColumn), dt740_221.LD477_IndDisNASPIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No property in this class derives this total from other columns. It returns whatever was
        ''' last stored, so a caller that changes the parts must write the total itself.
        ''' </summary>
        Public Property LD481_TotRedd As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD481_TotReddColumn), dt740_221.LD481_TotReddColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD481_TotReddColumn), value, dt740_221.LD481_TotReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD481_TotRedd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD481_TotReddColumn), dt740_221.LD481_TotReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like LD481_TotRedd, this total is held as a plain stored value and not computed from the
        ''' retention columns above.
        ''' </summary>
        Public Property LD482_TotRit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD482_TotRitColumn), dt740_221.LD482_TotRitColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD482_TotRitColumn), value, dt740_221.LD482_TotRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD482_TotRit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD482_TotRitColumn), dt740_221.LD482_TotRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a separate stored total. Writing it does not affect LD482_TotRit.
        ''' </summary>
        Public Property LD483_TotRitSosp As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD483_TotRitSospColumn), dt740_221.LD483_TotRitSospColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD483_TotRitSospColumn), value, dt740_221.LD483_TotRitSospColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload forwards bolNegative to GetFieldDec for the LD483_TotRitSosp column.
        ''' </summary>
        Public ReadOnly Property LD483_TotRitSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD483_TotRitSospColumn), dt740_221.LD483_TotRitSospColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LD496_QuotaEs and LD497_QuotaImp are independent columns. No code here keeps them in
        ''' proportion to each other or to a total.
        ''' </summary>
        Public Property LD496_QuotaEs As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD496_QuotaEsColumn), dt740_221.LD496_QuotaEsColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD496_QuotaEsColumn), value, dt740_221.LD496_QuotaEsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD496_QuotaEs(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD496_QuotaEsColumn), dt740_221.LD496_QuotaEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column has the same pair shape: the getter hard-codes False, and the setter writes
        ''' a Decimal through SetField.
        ''' </summary>
        Public Property LD497_QuotaImp As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD497_QuotaImpColumn), dt740_221.LD497_QuotaImpColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD497_QuotaImpColumn), value, dt740_221.LD497_QuotaImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD497_QuotaImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD497_QuotaImpColumn), dt740_221.LD497_QuotaImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last Decimal pair in the row. It follows the same pattern, so adding a
        ''' column here means adding both forms and pointing them at the matching dt740_221 column.
        ''' </summary>
        Public Property LD498_Rit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD498_RitColumn), dt740_221.LD498_RitColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dt740_221.LD498_RitColumn), value, dt740_221.LD498_RitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads the same LD498_RitColumn cell as the property above,
        ''' differing only in the flag value passed to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property LD498_Rit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_221.LD498_RitColumn), dt740_221.LD498_RitColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
