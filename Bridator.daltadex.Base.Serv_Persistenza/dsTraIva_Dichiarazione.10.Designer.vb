Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_Altro07No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro07NoColumn), Me.dtIVA_088.ChkLst_Altro07NoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro07NoColumn), value, Me.dtIVA_088.ChkLst_Altro07NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro08Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro08CodColumn), Me.dtIVA_088.ChkLst_Altro08CodColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro08CodColumn), value, Me.dtIVA_088.ChkLst_Altro08CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro08Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro08DexColumn), Me.dtIVA_088.ChkLst_Altro08DexColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro08DexColumn), value, Me.dtIVA_088.ChkLst_Altro08DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro08Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro08YesColumn), Me.dtIVA_088.ChkLst_Altro08YesColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro08YesColumn), value, Me.dtIVA_088.ChkLst_Altro08YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro08No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro08NoColumn), Me.dtIVA_088.ChkLst_Altro08NoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro08NoColumn), value, Me.dtIVA_088.ChkLst_Altro08NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro09Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro09CodColumn), Me.dtIVA_088.ChkLst_Altro09CodColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro09CodColumn), value, Me.dtIVA_088.ChkLst_Altro09CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro09Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro09DexColumn), Me.dtIVA_088.ChkLst_Altro09DexColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro09DexColumn), value, Me.dtIVA_088.ChkLst_Altro09DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro09Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro09YesColumn), Me.dtIVA_088.ChkLst_Altro09YesColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro09YesColumn), value, Me.dtIVA_088.ChkLst_Altro09YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro09No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro09NoColumn), Me.dtIVA_088.ChkLst_Altro09NoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro09NoColumn), value, Me.dtIVA_088.ChkLst_Altro09NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro10Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro10CodColumn), Me.dtIVA_088.ChkLst_Altro10CodColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro10CodColumn), value, Me.dtIVA_088.ChkLst_Altro10CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro10Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro10DexColumn), Me.dtIVA_088.ChkLst_Altro10DexColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro10DexColumn), value, Me.dtIVA_088.ChkLst_Altro10DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro10Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro10YesColumn), Me.dtIVA_088.ChkLst_Altro10YesColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro10YesColumn), value, Me.dtIVA_088.ChkLst_Altro10YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro10No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro10NoColumn), Me.dtIVA_088.ChkLst_Altro10NoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLst_Altro10NoColumn), value, Me.dtIVA_088.ChkLst_Altro10NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DatVarF24Column), Me.dtIVA_088.DatVarF24Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.DatVarF24Column), value, Me.dtIVA_088.DatVarF24Column.ColumnName)
            End Set
        End Property
        
        Public Property OraVarF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarF24Column), Me.dtIVA_088.OraVarF24Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.OraVarF24Column), value, Me.dtIVA_088.OraVarF24Column.ColumnName)
            End Set
        End Property
        
        Public Property IvaMini() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.IvaMiniColumn), Me.dtIVA_088.IvaMiniColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.IvaMiniColumn), value, Me.dtIVA_088.IvaMiniColumn.ColumnName)
            End Set
        End Property
        
        Public Property Annotazioni() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.AnnotazioniColumn), Me.dtIVA_088.AnnotazioniColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.AnnotazioniColumn), value, Me.dtIVA_088.AnnotazioniColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il getter e il setter fortemente tipizzati per la proprietà che corrisponde
        ''' alla colonna Var_DataF24.
        '''</summary>
        Public Property Var_DataF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Var_DataF24Column), Me.dtIVA_088.Var_DataF24Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.Var_DataF24Column), value, Me.dtIVA_088.Var_DataF24Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il getter e il setter fortemente tipizzati per la proprietà che corrisponde
        ''' alla colonna Var_OraF24.
        '''</summary>
        Public Property Var_OraF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Var_OraF24Column), Me.dtIVA_088.Var_OraF24Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.Var_OraF24Column), value, Me.dtIVA_088.Var_OraF24Column.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_CodAttYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_CodAttYesColumn), Me.dtIVA_088.ChkLstA_CodAttYesColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_CodAttYesColumn), value, Me.dtIVA_088.ChkLstA_CodAttYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_CodAttNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_CodAttNoColumn), Me.dtIVA_088.ChkLstA_CodAttNoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_CodAttNoColumn), value, Me.dtIVA_088.ChkLstA_CodAttNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_AliMediaYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_AliMediaYesColumn), Me.dtIVA_088.ChkLstA_AliMediaYesColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_AliMediaYesColumn), value, Me.dtIVA_088.ChkLstA_AliMediaYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_AliMediaNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_AliMediaNoColumn), Me.dtIVA_088.ChkLstA_AliMediaNoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_AliMediaNoColumn), value, Me.dtIVA_088.ChkLstA_AliMediaNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_OpNoImpYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpNoImpYesColumn), Me.dtIVA_088.ChkLstA_OpNoImpYesColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_OpNoImpYesColumn), value, Me.dtIVA_088.ChkLstA_OpNoImpYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_OpNoImpNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpNoImpNoColumn), Me.dtIVA_088.ChkLstA_OpNoImpNoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_OpNoImpNoColumn), value, Me.dtIVA_088.ChkLstA_OpNoImpNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_OpAcqYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpAcqYesColumn), Me.dtIVA_088.ChkLstA_OpAcqYesColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_OpAcqYesColumn), value, Me.dtIVA_088.ChkLstA_OpAcqYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_OpAcqNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpAcqNoColumn), Me.dtIVA_088.ChkLstA_OpAcqNoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_OpAcqNoColumn), value, Me.dtIVA_088.ChkLstA_OpAcqNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_OpNoSoggYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpNoSoggYesColumn), Me.dtIVA_088.ChkLstA_OpNoSoggYesColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_OpNoSoggYesColumn), value, Me.dtIVA_088.ChkLstA_OpNoSoggYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_OpNoSoggNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpNoSoggNoColumn), Me.dtIVA_088.ChkLstA_OpNoSoggNoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_OpNoSoggNoColumn), value, Me.dtIVA_088.ChkLstA_OpNoSoggNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_ProdAgricYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_ProdAgricYesColumn), Me.dtIVA_088.ChkLstA_ProdAgricYesColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_ProdAgricYesColumn), value, Me.dtIVA_088.ChkLstA_ProdAgricYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_ProdAgricNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_ProdAgricNoColumn), Me.dtIVA_088.ChkLstA_ProdAgricNoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_ProdAgricNoColumn), value, Me.dtIVA_088.ChkLstA_ProdAgricNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_CredIvaYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_CredIvaYesColumn), Me.dtIVA_088.ChkLstA_CredIvaYesColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_CredIvaYesColumn), value, Me.dtIVA_088.ChkLstA_CredIvaYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstA_CredIvaNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_CredIvaNoColumn), Me.dtIVA_088.ChkLstA_CredIvaNoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_088.ChkLstA_CredIvaNoColumn), value, Me.dtIVA_088.ChkLstA_CredIvaNoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
