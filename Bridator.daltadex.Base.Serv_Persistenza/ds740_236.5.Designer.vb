Partial Public Class ds740_236
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_236Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N8_SpeMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N8_SpeManColumn), Me.dt740_236.N8_SpeManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_236.N8_SpeManColumn), value, Me.dt740_236.N8_SpeManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_SpeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N8_SpeManColumn), Me.dt740_236.N8_SpeManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_QuoReMagQuoCan() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N8_QuoReMagQuoCanColumn), Me.dt740_236.N8_QuoReMagQuoCanColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N8_QuoReMagQuoCanColumn), value, Me.dt740_236.N8_QuoReMagQuoCanColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_OpzCedoSecca() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N8_OpzCedoSeccaColumn), Me.dt740_236.N8_OpzCedoSeccaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N8_OpzCedoSeccaColumn), value, Me.dt740_236.N8_OpzCedoSeccaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_CanoneStab() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N8_CanoneStabColumn), Me.dt740_236.N8_CanoneStabColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_236.N8_CanoneStabColumn), value, Me.dt740_236.N8_CanoneStabColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_CanoneStab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N8_CanoneStabColumn), Me.dt740_236.N8_CanoneStabColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_Rigo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N1_RigoColumn), Me.dt740_236.N1_RigoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N1_RigoColumn), value, Me.dt740_236.N1_RigoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_DataEstr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N1_DataEstrColumn), Me.dt740_236.N1_DataEstrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N1_DataEstrColumn), value, Me.dt740_236.N1_DataEstrColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_Serie() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N1_SerieColumn), Me.dt740_236.N1_SerieColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N1_SerieColumn), value, Me.dt740_236.N1_SerieColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_NumEstr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N1_NumEstrColumn), Me.dt740_236.N1_NumEstrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N1_NumEstrColumn), value, Me.dt740_236.N1_NumEstrColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_SottNum() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N1_SottNumColumn), Me.dt740_236.N1_SottNumColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N1_SottNumColumn), value, Me.dt740_236.N1_SottNumColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_CodComUffReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N1_CodComUffRegColumn), Me.dt740_236.N1_CodComUffRegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N1_CodComUffRegColumn), value, Me.dt740_236.N1_CodComUffRegColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_SubCod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N1_SubCodColumn), Me.dt740_236.N1_SubCodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N1_SubCodColumn), value, Me.dt740_236.N1_SubCodColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_ComUffReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N1_ComUffRegColumn), Me.dt740_236.N1_ComUffRegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N1_ComUffRegColumn), value, Me.dt740_236.N1_ComUffRegColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_CodIdContr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N1_CodIdContrColumn), Me.dt740_236.N1_CodIdContrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N1_CodIdContrColumn), value, Me.dt740_236.N1_CodIdContrColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_No30GG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N1_No30GGColumn), Me.dt740_236.N1_No30GGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N1_No30GGColumn), value, Me.dt740_236.N1_No30GGColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_AnnoPresEstr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N1_AnnoPresEstrColumn), Me.dt740_236.N1_AnnoPresEstrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N1_AnnoPresEstrColumn), value, Me.dt740_236.N1_AnnoPresEstrColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_Rigo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N2_RigoColumn), Me.dt740_236.N2_RigoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N2_RigoColumn), value, Me.dt740_236.N2_RigoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_DataEstr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N2_DataEstrColumn), Me.dt740_236.N2_DataEstrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N2_DataEstrColumn), value, Me.dt740_236.N2_DataEstrColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_Serie() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N2_SerieColumn), Me.dt740_236.N2_SerieColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N2_SerieColumn), value, Me.dt740_236.N2_SerieColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_NumEstr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N2_NumEstrColumn), Me.dt740_236.N2_NumEstrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N2_NumEstrColumn), value, Me.dt740_236.N2_NumEstrColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_SottNum() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N2_SottNumColumn), Me.dt740_236.N2_SottNumColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N2_SottNumColumn), value, Me.dt740_236.N2_SottNumColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CodComUffReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N2_CodComUffRegColumn), Me.dt740_236.N2_CodComUffRegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N2_CodComUffRegColumn), value, Me.dt740_236.N2_CodComUffRegColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_SubCod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N2_SubCodColumn), Me.dt740_236.N2_SubCodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N2_SubCodColumn), value, Me.dt740_236.N2_SubCodColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ComUffReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N2_ComUffRegColumn), Me.dt740_236.N2_ComUffRegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N2_ComUffRegColumn), value, Me.dt740_236.N2_ComUffRegColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CodIdContr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N2_CodIdContrColumn), Me.dt740_236.N2_CodIdContrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N2_CodIdContrColumn), value, Me.dt740_236.N2_CodIdContrColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_No30GG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N2_No30GGColumn), Me.dt740_236.N2_No30GGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N2_No30GGColumn), value, Me.dt740_236.N2_No30GGColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_AnnoPresEstr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N2_AnnoPresEstrColumn), Me.dt740_236.N2_AnnoPresEstrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N2_AnnoPresEstrColumn), value, Me.dt740_236.N2_AnnoPresEstrColumn.ColumnName)
            End Set
        End Property
        
        Public Property N3_Rigo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N3_RigoColumn), Me.dt740_236.N3_RigoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N3_RigoColumn), value, Me.dt740_236.N3_RigoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N3_DataEstr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N3_DataEstrColumn), Me.dt740_236.N3_DataEstrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N3_DataEstrColumn), value, Me.dt740_236.N3_DataEstrColumn.ColumnName)
            End Set
        End Property
        
        Public Property N3_Serie() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N3_SerieColumn), Me.dt740_236.N3_SerieColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N3_SerieColumn), value, Me.dt740_236.N3_SerieColumn.ColumnName)
            End Set
        End Property
        
        Public Property N3_NumEstr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N3_NumEstrColumn), Me.dt740_236.N3_NumEstrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N3_NumEstrColumn), value, Me.dt740_236.N3_NumEstrColumn.ColumnName)
            End Set
        End Property
        
        Public Property N3_SottNum() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N3_SottNumColumn), Me.dt740_236.N3_SottNumColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N3_SottNumColumn), value, Me.dt740_236.N3_SottNumColumn.ColumnName)
            End Set
        End Property
        
        Public Property N3_CodComUffReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N3_CodComUffRegColumn), Me.dt740_236.N3_CodComUffRegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N3_CodComUffRegColumn), value, Me.dt740_236.N3_CodComUffRegColumn.ColumnName)
            End Set
        End Property
        
        Public Property N3_SubCod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N3_SubCodColumn), Me.dt740_236.N3_SubCodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N3_SubCodColumn), value, Me.dt740_236.N3_SubCodColumn.ColumnName)
            End Set
        End Property
        
        Public Property N3_ComUffReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N3_ComUffRegColumn), Me.dt740_236.N3_ComUffRegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N3_ComUffRegColumn), value, Me.dt740_236.N3_ComUffRegColumn.ColumnName)
            End Set
        End Property
        
        Public Property N3_CodIdContr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N3_CodIdContrColumn), Me.dt740_236.N3_CodIdContrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N3_CodIdContrColumn), value, Me.dt740_236.N3_CodIdContrColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
