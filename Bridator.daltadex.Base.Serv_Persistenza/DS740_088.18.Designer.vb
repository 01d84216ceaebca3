Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_QuaVerNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_QuaVerNoColumn), Me.dt740_088.ChkLst_QuaVerNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_QuaVerNoColumn), value, Me.dt740_088.ChkLst_QuaVerNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_QuaVerUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_QuaVerUnNecColumn), Me.dt740_088.ChkLst_QuaVerUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_QuaVerUnNecColumn), value, Me.dt740_088.ChkLst_QuaVerUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettSalYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_LettSalYesColumn), Me.dt740_088.ChkLst_LettSalYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_LettSalYesColumn), value, Me.dt740_088.ChkLst_LettSalYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettSalNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_LettSalNoColumn), Me.dt740_088.ChkLst_LettSalNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_LettSalNoColumn), value, Me.dt740_088.ChkLst_LettSalNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettSalUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_LettSalUnNecColumn), Me.dt740_088.ChkLst_LettSalUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_LettSalUnNecColumn), value, Me.dt740_088.ChkLst_LettSalUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettAccYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_LettAccYesColumn), Me.dt740_088.ChkLst_LettAccYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_LettAccYesColumn), value, Me.dt740_088.ChkLst_LettAccYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettAccNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_LettAccNoColumn), Me.dt740_088.ChkLst_LettAccNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_LettAccNoColumn), value, Me.dt740_088.ChkLst_LettAccNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettAccUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_LettAccUnNecColumn), Me.dt740_088.ChkLst_LettAccUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_LettAccUnNecColumn), value, Me.dt740_088.ChkLst_LettAccUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpTelYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_ImpTelYesColumn), Me.dt740_088.ChkLst_ImpTelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_ImpTelYesColumn), value, Me.dt740_088.ChkLst_ImpTelYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpTelNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_ImpTelNoColumn), Me.dt740_088.ChkLst_ImpTelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_ImpTelNoColumn), value, Me.dt740_088.ChkLst_ImpTelNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpTelUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_ImpTelUnNecColumn), Me.dt740_088.ChkLst_ImpTelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_ImpTelUnNecColumn), value, Me.dt740_088.ChkLst_ImpTelUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AbLasYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_AbLasYesColumn), Me.dt740_088.ChkLst_AbLasYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_AbLasYesColumn), value, Me.dt740_088.ChkLst_AbLasYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AbLasNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_AbLasNoColumn), Me.dt740_088.ChkLst_AbLasNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_AbLasNoColumn), value, Me.dt740_088.ChkLst_AbLasNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AbLasUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_AbLasUnNecColumn), Me.dt740_088.ChkLst_AbLasUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_AbLasUnNecColumn), value, Me.dt740_088.ChkLst_AbLasUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarFornTmp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.DatVarFornTmpColumn), Me.dt740_088.DatVarFornTmpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.DatVarFornTmpColumn), value, Me.dt740_088.DatVarFornTmpColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarFornTmp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.OraVarFornTmpColumn), Me.dt740_088.OraVarFornTmpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.OraVarFornTmpColumn), value, Me.dt740_088.OraVarFornTmpColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornTempYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_FornTempYesColumn), Me.dt740_088.ChkLst_FornTempYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_FornTempYesColumn), value, Me.dt740_088.ChkLst_FornTempYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornTempNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_FornTempNoColumn), Me.dt740_088.ChkLst_FornTempNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_FornTempNoColumn), value, Me.dt740_088.ChkLst_FornTempNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornTempUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_FornTempUnNecColumn), Me.dt740_088.ChkLst_FornTempUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_FornTempUnNecColumn), value, Me.dt740_088.ChkLst_FornTempUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_FornYesColumn), Me.dt740_088.ChkLst_FornYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_FornYesColumn), value, Me.dt740_088.ChkLst_FornYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_FornNoColumn), Me.dt740_088.ChkLst_FornNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_FornNoColumn), value, Me.dt740_088.ChkLst_FornNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_FornUnNecColumn), Me.dt740_088.ChkLst_FornUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_FornUnNecColumn), value, Me.dt740_088.ChkLst_FornUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro01Cod() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro01CodColumn), Me.dt740_088.ChkLst_Altro01CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro01CodColumn), value, Me.dt740_088.ChkLst_Altro01CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro01Dex() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro01DexColumn), Me.dt740_088.ChkLst_Altro01DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro01DexColumn), value, Me.dt740_088.ChkLst_Altro01DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro01Yes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro01YesColumn), Me.dt740_088.ChkLst_Altro01YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro01YesColumn), value, Me.dt740_088.ChkLst_Altro01YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro01No() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro01NoColumn), Me.dt740_088.ChkLst_Altro01NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro01NoColumn), value, Me.dt740_088.ChkLst_Altro01NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro02Cod() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro02CodColumn), Me.dt740_088.ChkLst_Altro02CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro02CodColumn), value, Me.dt740_088.ChkLst_Altro02CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro02Dex() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro02DexColumn), Me.dt740_088.ChkLst_Altro02DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro02DexColumn), value, Me.dt740_088.ChkLst_Altro02DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro02Yes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro02YesColumn), Me.dt740_088.ChkLst_Altro02YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro02YesColumn), value, Me.dt740_088.ChkLst_Altro02YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro02No() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro02NoColumn), Me.dt740_088.ChkLst_Altro02NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro02NoColumn), value, Me.dt740_088.ChkLst_Altro02NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro03Cod() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro03CodColumn), Me.dt740_088.ChkLst_Altro03CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro03CodColumn), value, Me.dt740_088.ChkLst_Altro03CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro03Dex() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro03DexColumn), Me.dt740_088.ChkLst_Altro03DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro03DexColumn), value, Me.dt740_088.ChkLst_Altro03DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro03Yes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro03YesColumn), Me.dt740_088.ChkLst_Altro03YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro03YesColumn), value, Me.dt740_088.ChkLst_Altro03YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro03No() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.ChkLst_Altro03NoColumn), Me.dt740_088.ChkLst_Altro03NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.ChkLst_Altro03NoColumn), value, Me.dt740_088.ChkLst_Altro03NoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
