Partial Public Class dsTraIMP_Anagrafica
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Var_DataUnico As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.Var_DataUnicoColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.Var_DataUnicoColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.Var_DataUnicoColumn)), ovalue) Then Me((Me.dtIMP_088.Var_DataUnicoColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.Var_DataUnicoColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.Var_DataUnicoColumn.ColumnName)
                Me((Me.dtIMP_088.Var_DataUnicoColumn)) = ovalue
            End Set
        End Property
        
        Public Property Var_OraUnico As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.Var_OraUnicoColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.Var_OraUnicoColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.Var_OraUnicoColumn)), ovalue) Then Me((Me.dtIMP_088.Var_OraUnicoColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.Var_OraUnicoColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.Var_OraUnicoColumn.ColumnName)
                Me((Me.dtIMP_088.Var_OraUnicoColumn)) = ovalue
            End Set
        End Property
        
        Public Property Var_DataIrap As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.Var_DataIrapColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.Var_DataIrapColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.Var_DataIrapColumn)), ovalue) Then Me((Me.dtIMP_088.Var_DataIrapColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.Var_DataIrapColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.Var_DataIrapColumn.ColumnName)
                Me((Me.dtIMP_088.Var_DataIrapColumn)) = ovalue
            End Set
        End Property
        
        Public Property Var_OraIrap As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.Var_OraIrapColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.Var_OraIrapColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.Var_OraIrapColumn)), ovalue) Then Me((Me.dtIMP_088.Var_OraIrapColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.Var_OraIrapColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.Var_OraIrapColumn.ColumnName)
                Me((Me.dtIMP_088.Var_OraIrapColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro01Cod As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro01CodColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro01CodColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro01CodColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro01CodColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro01CodColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro01CodColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro01CodColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro01Dex As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro01DexColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro01DexColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro01DexColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro01DexColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro01DexColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro01DexColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro01DexColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro01Yes As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro01YesColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro01YesColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro01YesColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro01YesColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro01YesColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro01YesColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro01YesColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro01No As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro01NoColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro01NoColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro01NoColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro01NoColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro01NoColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro01NoColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro01NoColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro02Cod As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro02CodColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro02CodColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro02CodColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro02CodColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro02CodColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro02CodColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro02CodColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro02Dex As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro02DexColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro02DexColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro02DexColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro02DexColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro02DexColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro02DexColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro02DexColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro02Yes As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro02YesColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro02YesColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro02YesColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro02YesColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro02YesColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro02YesColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro02YesColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro02No As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro02NoColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro02NoColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro02NoColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro02NoColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro02NoColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro02NoColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro02NoColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro03Cod As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro03CodColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro03CodColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro03CodColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro03CodColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro03CodColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro03CodColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro03CodColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro03Dex As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro03DexColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro03DexColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro03DexColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro03DexColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro03DexColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro03DexColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro03DexColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro03Yes As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro03YesColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro03YesColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro03YesColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro03YesColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro03YesColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro03YesColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro03YesColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro03No As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro03NoColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro03NoColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro03NoColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro03NoColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro03NoColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro03NoColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro03NoColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro04Cod As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro04CodColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro04CodColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro04CodColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro04CodColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro04CodColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro04CodColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro04CodColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro04Dex As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro04DexColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro04DexColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro04DexColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro04DexColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro04DexColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro04DexColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro04DexColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro04Yes As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro04YesColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro04YesColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro04YesColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro04YesColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro04YesColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro04YesColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro04YesColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro04No As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro04NoColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro04NoColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro04NoColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro04NoColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro04NoColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro04NoColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro04NoColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro05Cod As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro05CodColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro05CodColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro05CodColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro05CodColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro05CodColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro05CodColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro05CodColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro05Dex As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro05DexColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro05DexColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro05DexColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro05DexColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro05DexColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro05DexColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro05DexColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro05Yes As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro05YesColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro05YesColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro05YesColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro05YesColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro05YesColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro05YesColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro05YesColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro05No As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro05NoColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro05NoColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro05NoColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro05NoColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro05NoColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro05NoColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro05NoColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro06Cod As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro06CodColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro06CodColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro06CodColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro06CodColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro06CodColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro06CodColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro06CodColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro06Dex As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro06DexColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro06DexColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro06DexColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro06DexColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro06DexColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro06DexColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro06DexColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro06Yes As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro06YesColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro06YesColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro06YesColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro06YesColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro06YesColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro06YesColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro06YesColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro06No As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro06NoColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro06NoColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro06NoColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro06NoColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro06NoColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro06NoColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro06NoColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro07Cod As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro07CodColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro07CodColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro07CodColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro07CodColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro07CodColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro07CodColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro07CodColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro07Dex As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro07DexColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro07DexColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro07DexColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro07DexColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro07DexColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro07DexColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro07DexColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro07Yes As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro07YesColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro07YesColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro07YesColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro07YesColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro07YesColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro07YesColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro07YesColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro07No As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro07NoColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro07NoColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro07NoColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro07NoColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro07NoColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro07NoColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro07NoColumn)) = ovalue
            End Set
        End Property
        
        Public Property ChkLst_Altro08Cod As String
            Get
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro08CodColumn))
                Dim f As String = Me.GetFieldString(ovalue, Me.dtIMP_088.ChkLst_Altro08CodColumn.ColumnName)
                If Not Object.Equals(Me((Me.dtIMP_088.ChkLst_Altro08CodColumn)), ovalue) Then Me((Me.dtIMP_088.ChkLst_Altro08CodColumn)) = ovalue
                
                Return f
            End Get
            Set
                Dim ovalue As Object = Me((Me.dtIMP_088.ChkLst_Altro08CodColumn))
                Me.SetField(ovalue, value, Me.dtIMP_088.ChkLst_Altro08CodColumn.ColumnName)
                Me((Me.dtIMP_088.ChkLst_Altro08CodColumn)) = ovalue
            End Set
        End Property
        
    End Class
    
End Class
