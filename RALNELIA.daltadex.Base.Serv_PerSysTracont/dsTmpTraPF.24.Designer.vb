Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X815LMRow
        Inherits Global.System.Data.DataRow
        
        Private dtX815LM As X815LMDataTable
        
        Public Property X815_DesAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_DesAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_DesAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_DesAtColumn) = Microsoft.VisualBasic.Left(value, 46)
                End If
            End Set
        End Property
        
        Public Property X815_LM1DatCesAtt() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM1DatCesAttColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0L)
                End Try
            End Get
            Set
                If (value = New Date(0L)) Then
                    Me(Me.dtX815LM.X815_LM1DatCesAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM1DatCesAttColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_Filler02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_Filler02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_Filler02Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_Filler02Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_RipRimFin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_RipRimFinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX815LM.X815_RipRimFinColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_RipRimFinColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM3DaContab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM3DaContabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM3DaContabColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM3DaContabColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM5_AltCompNeg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM5_AltCompNegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM5_AltCompNegColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM5_AltCompNegColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM5_L208() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM5_L208Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM5_L208Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM5_L208Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM5_Comma8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM5_Comma8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM5_Comma8Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM5_Comma8Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM5_Comma9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM5_Comma9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM5_Comma9Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM5_Comma9Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM5_Comma10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM5_Comma10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM5_Comma10Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM5_Comma10Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM07_Altri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM07_AltriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM07_AltriColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM07_AltriColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_Impresa_II() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_Impresa_IIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX815LM.X815_Impresa_IIColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_Impresa_IIColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_Autonomo_II() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_Autonomo_IIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX815LM.X815_Autonomo_IIColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_Autonomo_IIColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_ImpFamBar_II() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_ImpFamBar_IIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX815LM.X815_ImpFamBar_IIColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_ImpFamBar_IIColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM22c1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM22c1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM22c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM22c1Column) = Microsoft.VisualBasic.Left(value, 6)
                End If
            End Set
        End Property
        
        Public Property X815_LM22c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM22c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM22c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM22c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM23c1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM23c1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM23c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM23c1Column) = Microsoft.VisualBasic.Left(value, 6)
                End If
            End Set
        End Property
        
        Public Property X815_LM23c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM23c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM23c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM23c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM24c1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM24c1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM24c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM24c1Column) = Microsoft.VisualBasic.Left(value, 6)
                End If
            End Set
        End Property
        
        Public Property X815_LM24c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM24c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM24c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM24c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM25c1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM25c1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM25c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM25c1Column) = Microsoft.VisualBasic.Left(value, 6)
                End If
            End Set
        End Property
        
        Public Property X815_LM25c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM25c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM25c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM25c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM26c1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM26c1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM26c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM26c1Column) = Microsoft.VisualBasic.Left(value, 6)
                End If
            End Set
        End Property
        
        Public Property X815_LM26c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM26c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM26c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM26c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM27c1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM27c1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM27c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM27c1Column) = Microsoft.VisualBasic.Left(value, 6)
                End If
            End Set
        End Property
        
        Public Property X815_LM27c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM27c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM27c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM27c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM35_AltContr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM35_AltContrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM35_AltContrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM35_AltContrColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_Impresa_II_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_Impresa_II_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX815LM.X815_Impresa_II_2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_Impresa_II_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_Autonomo_II_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_Autonomo_II_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX815LM.X815_Autonomo_II_2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_Autonomo_II_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_ImpFamBar_II_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_ImpFamBar_II_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX815LM.X815_ImpFamBar_II_2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_ImpFamBar_II_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM22c1_2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM22c1_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM22c1_2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM22c1_2Column) = Microsoft.VisualBasic.Left(value, 6)
                End If
            End Set
        End Property
        
        Public Property X815_LM22c3_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM22c3_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM22c3_2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM22c3_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM23c1_2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM23c1_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM23c1_2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM23c1_2Column) = Microsoft.VisualBasic.Left(value, 6)
                End If
            End Set
        End Property
        
        Public Property X815_LM23c3_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM23c3_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM23c3_2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM23c3_2Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
