Option Strict Off
Option Explicit On

Imports System

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property VarDimVal91(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal91Column),dtIMP_072.VarDimVal91Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Codice Variabile a Diminuire
        '''</summary>
        Public Property VarDimCod92() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.VarDimCod92Column),dtIMP_072.VarDimCod92Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimCod92Column), value, dtIMP_072.VarDimCod92Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Importo Variabile a Diminuire
        '''</summary>
        Public Property VarDimVal92() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal92Column),dtIMP_072.VarDimVal92Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimVal92Column), value, dtIMP_072.VarDimVal92Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal92(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal92Column),dtIMP_072.VarDimVal92Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Codice Variabile a Diminuire
        '''</summary>
        Public Property VarDimCod93() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.VarDimCod93Column),dtIMP_072.VarDimCod93Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimCod93Column), value, dtIMP_072.VarDimCod93Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Importo Variabile a Diminuire
        '''</summary>
        Public Property VarDimVal93() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal93Column),dtIMP_072.VarDimVal93Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimVal93Column), value, dtIMP_072.VarDimVal93Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal93(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal93Column),dtIMP_072.VarDimVal93Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Codice Variabile a Diminuire
        '''</summary>
        Public Property VarDimCod94() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.VarDimCod94Column),dtIMP_072.VarDimCod94Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimCod94Column), value, dtIMP_072.VarDimCod94Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Importo Variabile a Diminuire
        '''</summary>
        Public Property VarDimVal94() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal94Column),dtIMP_072.VarDimVal94Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimVal94Column), value, dtIMP_072.VarDimVal94Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal94(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal94Column),dtIMP_072.VarDimVal94Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Filler 04
        '''</summary>
        Public Property Filler04() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.Filler04Column),dtIMP_072.Filler04Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.Filler04Column), value, dtIMP_072.Filler04Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Filler 05
        '''</summary>
        Public Property Filler05() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.Filler05Column),dtIMP_072.Filler05Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.Filler05Column), value, dtIMP_072.Filler05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler05(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.Filler05Column),dtIMP_072.Filler05Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Codice Variabile a Aumentare
        '''</summary>
        Public Property VarAumCod70() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.VarAumCod70Column),dtIMP_072.VarAumCod70Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarAumCod70Column), value, dtIMP_072.VarAumCod70Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Importo Variabile a Aumentare
        '''</summary>
        Public Property VarAumVal70() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarAumVal70Column),dtIMP_072.VarAumVal70Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarAumVal70Column), value, dtIMP_072.VarAumVal70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal70(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarAumVal70Column),dtIMP_072.VarAumVal70Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Codice Variabile a Aumentare
        '''</summary>
        Public Property VarAumCod71() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.VarAumCod71Column),dtIMP_072.VarAumCod71Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarAumCod71Column), value, dtIMP_072.VarAumCod71Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Importo Variabile a Aumentare
        '''</summary>
        Public Property VarAumVal71() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarAumVal71Column),dtIMP_072.VarAumVal71Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarAumVal71Column), value, dtIMP_072.VarAumVal71Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarAumVal71Column),dtIMP_072.VarAumVal71Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Filler 09
        '''</summary>
        Public Property Filler09() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.Filler09Column),dtIMP_072.Filler09Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.Filler09Column), value, dtIMP_072.Filler09Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Filler 10
        '''</summary>
        Public Property Filler10() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.Filler10Column),dtIMP_072.Filler10Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.Filler10Column), value, dtIMP_072.Filler10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.Filler10Column),dtIMP_072.Filler10Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Imp.Ind.E.Prec.
        '''</summary>
        Public Property ImpInd_EsPrec() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.ImpInd_EsPrecColumn),dtIMP_072.ImpInd_EsPrecColumn.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.ImpInd_EsPrecColumn), value, dtIMP_072.ImpInd_EsPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpInd_EsPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.ImpInd_EsPrecColumn),dtIMP_072.ImpInd_EsPrecColumn.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Codice Variabile a Aumentare
        '''</summary>
        Public Property VarAumCod72() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.VarAumCod72Column),dtIMP_072.VarAumCod72Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarAumCod72Column), value, dtIMP_072.VarAumCod72Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Importo Variabile a Aumentare
        '''</summary>
        Public Property VarAumVal72() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarAumVal72Column),dtIMP_072.VarAumVal72Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarAumVal72Column), value, dtIMP_072.VarAumVal72Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal72(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarAumVal72Column),dtIMP_072.VarAumVal72Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Codice Variabile a Aumentare
        '''</summary>
        Public Property VarDimCod74() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.VarDimCod74Column),dtIMP_072.VarDimCod74Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimCod74Column), value, dtIMP_072.VarDimCod74Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Importo Variabile a Aumentare
        '''</summary>
        Public Property VarDimVal74() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal74Column),dtIMP_072.VarDimVal74Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimVal74Column), value, dtIMP_072.VarDimVal74Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal74(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal74Column),dtIMP_072.VarDimVal74Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Codice Variabile a Diminuire
        '''</summary>
        Public Property VarDimCod95() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.VarDimCod95Column),dtIMP_072.VarDimCod95Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimCod95Column), value, dtIMP_072.VarDimCod95Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Importo Variabile a Diminuire
        '''</summary>
        Public Property VarDimVal95() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal95Column),dtIMP_072.VarDimVal95Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimVal95Column), value, dtIMP_072.VarDimVal95Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal95(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal95Column),dtIMP_072.VarDimVal95Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Codice Variabile a Diminuire
        '''</summary>
        Public Property VarDimCod96() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.VarDimCod96Column),dtIMP_072.VarDimCod96Column.ColumnName)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimCod96Column), value, dtIMP_072.VarDimCod96Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Importo Variabile a Diminuire
        '''</summary>
        Public Property VarDimVal96() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal96Column),dtIMP_072.VarDimVal96Column.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.VarDimVal96Column), value, dtIMP_072.VarDimVal96Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal96(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal96Column),dtIMP_072.VarDimVal96Column.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Interessi Rip. dal (....)
        '''</summary>
        Public Property IntRipDal() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.IntRipDalColumn),dtIMP_072.IntRipDalColumn.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.IntRipDalColumn), value, dtIMP_072.IntRipDalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntRipDal(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.IntRipDalColumn),dtIMP_072.IntRipDalColumn.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''ROL+CONT - interamente o di cui anni precedenti rile-vante ai fini della CNM CORRISPONDENTE
        '''</summary>
        Public Property F122_ROLCONTante() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.F122_ROLCONTanteColumn),dtIMP_072.F122_ROLCONTanteColumn.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.F122_ROLCONTanteColumn), value, dtIMP_072.F122_ROLCONTanteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F122_ROLCONTante(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.F122_ROLCONTanteColumn),dtIMP_072.F122_ROLCONTanteColumn.ColumnName,  bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''anno dal
        '''</summary>
        Public Property F122_ROLCONTdal() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.F122_ROLCONTdalColumn),dtIMP_072.F122_ROLCONTdalColumn.ColumnName, False)
            End Get
            Set
                Call SetField(Me(dtIMP_072.F122_ROLCONTdalColumn), value, dtIMP_072.F122_ROLCONTdalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F122_ROLCONTdal(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.F122_ROLCONTdalColumn),dtIMP_072.F122_ROLCONTdalColumn.ColumnName,  bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
