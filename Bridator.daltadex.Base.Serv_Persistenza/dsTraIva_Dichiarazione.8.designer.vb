Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_088 As _IVA_088DataTable
        
        '''<summary>
        '''DichColl1
        '''</summary>
        Public Property DichColl1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl1Column), Me.dtIVA_088.DichColl1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl1Column), Value, Me.dtIVA_088.DichColl1Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl2
        '''</summary>
        Public Property DichColl2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl2Column), Me.dtIVA_088.DichColl2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl2Column), Value, Me.dtIVA_088.DichColl2Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl3
        '''</summary>
        Public Property DichColl3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl3Column), Me.dtIVA_088.DichColl3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl3Column), Value, Me.dtIVA_088.DichColl3Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl4
        '''</summary>
        Public Property DichColl4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl4Column), Me.dtIVA_088.DichColl4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl4Column), Value, Me.dtIVA_088.DichColl4Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl5
        '''</summary>
        Public Property DichColl5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl5Column), Me.dtIVA_088.DichColl5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl5Column), Value, Me.dtIVA_088.DichColl5Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl6
        '''</summary>
        Public Property DichColl6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl6Column), Me.dtIVA_088.DichColl6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl6Column), Value, Me.dtIVA_088.DichColl6Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl7
        '''</summary>
        Public Property DichColl7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl7Column), Me.dtIVA_088.DichColl7Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl7Column), Value, Me.dtIVA_088.DichColl7Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl8
        '''</summary>
        Public Property DichColl8() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl8Column), Me.dtIVA_088.DichColl8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl8Column), Value, Me.dtIVA_088.DichColl8Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl9
        '''</summary>
        Public Property DichColl9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl9Column), Me.dtIVA_088.DichColl9Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl9Column), Value, Me.dtIVA_088.DichColl9Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl10
        '''</summary>
        Public Property DichColl10() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl10Column), Me.dtIVA_088.DichColl10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl10Column), Value, Me.dtIVA_088.DichColl10Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl11
        '''</summary>
        Public Property DichColl11() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl11Column), Me.dtIVA_088.DichColl11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl11Column), Value, Me.dtIVA_088.DichColl11Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl12
        '''</summary>
        Public Property DichColl12() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl12Column), Me.dtIVA_088.DichColl12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl12Column), Value, Me.dtIVA_088.DichColl12Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl13
        '''</summary>
        Public Property DichColl13() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl13Column), Me.dtIVA_088.DichColl13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl13Column), Value, Me.dtIVA_088.DichColl13Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl14
        '''</summary>
        Public Property DichColl14() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl14Column), Me.dtIVA_088.DichColl14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl14Column), Value, Me.dtIVA_088.DichColl14Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl15
        '''</summary>
        Public Property DichColl15() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl15Column), Me.dtIVA_088.DichColl15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl15Column), Value, Me.dtIVA_088.DichColl15Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl16
        '''</summary>
        Public Property DichColl16() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl16Column), Me.dtIVA_088.DichColl16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl16Column), Value, Me.dtIVA_088.DichColl16Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl17
        '''</summary>
        Public Property DichColl17() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl17Column), Me.dtIVA_088.DichColl17Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl17Column), Value, Me.dtIVA_088.DichColl17Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl18
        '''</summary>
        Public Property DichColl18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl18Column), Me.dtIVA_088.DichColl18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl18Column), Value, Me.dtIVA_088.DichColl18Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl19
        '''</summary>
        Public Property DichColl19() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl19Column), Me.dtIVA_088.DichColl19Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl19Column), Value, Me.dtIVA_088.DichColl19Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DichColl20
        '''</summary>
        Public Property DichColl20() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DichColl20Column), Me.dtIVA_088.DichColl20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DichColl20Column), Value, Me.dtIVA_088.DichColl20Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DicGiaTras
        '''</summary>
        Public Property DicGiaTras() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.DicGiaTrasColumn), Me.dtIVA_088.DicGiaTrasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DicGiaTrasColumn), Value, Me.dtIVA_088.DicGiaTrasColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''ProtTel
        '''</summary>
        Public Property ProtTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ProtTelColumn), Me.dtIVA_088.ProtTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ProtTelColumn), Value, Me.dtIVA_088.ProtTelColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''ProgrTel
        '''</summary>
        Public Property ProgrTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ProgrTelColumn), Me.dtIVA_088.ProgrTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ProgrTelColumn), Value, Me.dtIVA_088.ProgrTelColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''ProtAnn
        '''</summary>
        Public Property ProtAnn() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ProtAnnColumn), Me.dtIVA_088.ProtAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ProtAnnColumn), Value, Me.dtIVA_088.ProtAnnColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''ProgrAnn
        '''</summary>
        Public Property ProgrAnn() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ProgrAnnColumn), Me.dtIVA_088.ProgrAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ProgrAnnColumn), Value, Me.dtIVA_088.ProgrAnnColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''DicErr
        '''</summary>
        Public Property DicErr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DicErrColumn), Me.dtIVA_088.DicErrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DicErrColumn), Value, Me.dtIVA_088.DicErrColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''TipoPred
        '''</summary>
        Public Property TipoPred() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.TipoPredColumn), Me.dtIVA_088.TipoPredColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.TipoPredColumn), Value, Me.dtIVA_088.TipoPredColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Prosp26PR
        '''</summary>
        Public Property Prosp26PR() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Prosp26PRColumn), Me.dtIVA_088.Prosp26PRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.Prosp26PRColumn), Value, Me.dtIVA_088.Prosp26PRColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''NumQuaInter
        '''</summary>
        Public Property NumQuaInter() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.NumQuaInterColumn), Me.dtIVA_088.NumQuaInterColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NumQuaInterColumn), Value, Me.dtIVA_088.NumQuaInterColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''CertifTrib
        '''</summary>
        Public Property CertifTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CertifTribColumn), Me.dtIVA_088.CertifTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CertifTribColumn), Value, Me.dtIVA_088.CertifTribColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''GestF24
        '''</summary>
        Public Property GestF24() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_088.GestF24Column), Me.dtIVA_088.GestF24Column.ColumnName)
            End Get
            Set
                If Not (("0|1".Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestF24 della tabella IVA_088", value.ToString))
                Else
                    Me.SetField(Me(Me.dtIVA_088.GestF24Column), Value, Me.dtIVA_088.GestF24Column.ColumnName)
                End If
            End Set
        End Property
        
        '''<summary>
        '''DatVarVA
        '''</summary>
        Public Property DatVarVA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DatVarVAColumn), Me.dtIVA_088.DatVarVAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DatVarVAColumn), Value, Me.dtIVA_088.DatVarVAColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''OraVarVA
        '''</summary>
        Public Property OraVarVA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarVAColumn), Me.dtIVA_088.OraVarVAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.OraVarVAColumn), Value, Me.dtIVA_088.OraVarVAColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''OraVarOmn
        '''</summary>
        Public Property OraVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarOmnColumn), Me.dtIVA_088.OraVarOmnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.OraVarOmnColumn), Value, Me.dtIVA_088.OraVarOmnColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Var_DataContab
        '''</summary>
        Public Property Var_DataContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Var_DataContabColumn), Me.dtIVA_088.Var_DataContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.Var_DataContabColumn), Value, Me.dtIVA_088.Var_DataContabColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Var_OraContab
        '''</summary>
        Public Property Var_OraContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Var_OraContabColumn), Me.dtIVA_088.Var_OraContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.Var_OraContabColumn), Value, Me.dtIVA_088.Var_OraContabColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
