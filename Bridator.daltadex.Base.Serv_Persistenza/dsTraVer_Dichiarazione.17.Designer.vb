Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Filler017() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler017Column), Me.dtF24_088.Filler017Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler017Column), value, Me.dtF24_088.Filler017Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler018() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler018Column), Me.dtF24_088.Filler018Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler018Column), value, Me.dtF24_088.Filler018Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler019() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler019Column), Me.dtF24_088.Filler019Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler019Column), value, Me.dtF24_088.Filler019Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler020() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler020Column), Me.dtF24_088.Filler020Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler020Column), value, Me.dtF24_088.Filler020Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler021() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler021Column), Me.dtF24_088.Filler021Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler021Column), value, Me.dtF24_088.Filler021Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler082() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler082Column), Me.dtF24_088.Filler082Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler082Column), value, Me.dtF24_088.Filler082Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler083() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler083Column), Me.dtF24_088.Filler083Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler083Column), value, Me.dtF24_088.Filler083Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler077() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler077Column), Me.dtF24_088.Filler077Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler077Column), value, Me.dtF24_088.Filler077Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler078() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler078Column), Me.dtF24_088.Filler078Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler078Column), value, Me.dtF24_088.Filler078Column.ColumnName)
            End Set
        End Property
        
        Public Property DataRifRav() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.DataRifRavColumn), Me.dtF24_088.DataRifRavColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.DataRifRavColumn), value, Me.dtF24_088.DataRifRavColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumVerRav() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.NumVerRavColumn), Me.dtF24_088.NumVerRavColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.NumVerRavColumn), value, Me.dtF24_088.NumVerRavColumn.ColumnName)
            End Set
        End Property
        
        Public Property Banca() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.BancaColumn), Me.dtF24_088.BancaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.BancaColumn), value, Me.dtF24_088.BancaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Agenzia() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.AgenziaColumn), Me.dtF24_088.AgenziaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.AgenziaColumn), value, Me.dtF24_088.AgenziaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Prov() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.ProvColumn), Me.dtF24_088.ProvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.ProvColumn), value, Me.dtF24_088.ProvColumn.ColumnName)
            End Set
        End Property
        
        Public Property UtilCred() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtF24_088.UtilCredColumn), Me.dtF24_088.UtilCredColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.UtilCredColumn), value, Me.dtF24_088.UtilCredColumn.ColumnName)
            End Set
        End Property
        
        Public Property PaeseIBAN() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.PaeseIBANColumn), Me.dtF24_088.PaeseIBANColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.PaeseIBANColumn), value, Me.dtF24_088.PaeseIBANColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodCont() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.CodContColumn), Me.dtF24_088.CodContColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.CodContColumn), value, Me.dtF24_088.CodContColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler063() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler063Column), Me.dtF24_088.Filler063Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler063Column), value, Me.dtF24_088.Filler063Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler064() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler064Column), Me.dtF24_088.Filler064Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler064Column), value, Me.dtF24_088.Filler064Column.ColumnName)
            End Set
        End Property
        
        Public Property PerVersDaRicFin() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.PerVersDaRicFinColumn), Me.dtF24_088.PerVersDaRicFinColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.PerVersDaRicFinColumn), value, Me.dtF24_088.PerVersDaRicFinColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler002() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler002Column), Me.dtF24_088.Filler002Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler002Column), value, Me.dtF24_088.Filler002Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler003() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler003Column), Me.dtF24_088.Filler003Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler003Column), value, Me.dtF24_088.Filler003Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler110() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler110Column), Me.dtF24_088.Filler110Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler110Column), value, Me.dtF24_088.Filler110Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler111() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler111Column), Me.dtF24_088.Filler111Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler111Column), value, Me.dtF24_088.Filler111Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler112() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler112Column), Me.dtF24_088.Filler112Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler112Column), value, Me.dtF24_088.Filler112Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler113() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler113Column), Me.dtF24_088.Filler113Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler113Column), value, Me.dtF24_088.Filler113Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler114() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler114Column), Me.dtF24_088.Filler114Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler114Column), value, Me.dtF24_088.Filler114Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler115() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler115Column), Me.dtF24_088.Filler115Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler115Column), value, Me.dtF24_088.Filler115Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler116() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler116Column), Me.dtF24_088.Filler116Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler116Column), value, Me.dtF24_088.Filler116Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler117() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler117Column), Me.dtF24_088.Filler117Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler117Column), value, Me.dtF24_088.Filler117Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler118() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler118Column), Me.dtF24_088.Filler118Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler118Column), value, Me.dtF24_088.Filler118Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler119() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtF24_088.Filler119Column), Me.dtF24_088.Filler119Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler119Column), value, Me.dtF24_088.Filler119Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler120() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtF24_088.Filler120Column), Me.dtF24_088.Filler120Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler120Column), value, Me.dtF24_088.Filler120Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler121() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtF24_088.Filler121Column), Me.dtF24_088.Filler121Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler121Column), value, Me.dtF24_088.Filler121Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler122() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler122Column), Me.dtF24_088.Filler122Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler122Column), value, Me.dtF24_088.Filler122Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler123() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_088.Filler123Column), Me.dtF24_088.Filler123Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler123Column), value, Me.dtF24_088.Filler123Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler124() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtF24_088.Filler124Column), Me.dtF24_088.Filler124Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler124Column), value, Me.dtF24_088.Filler124Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler125() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtF24_088.Filler125Column), Me.dtF24_088.Filler125Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_088.Filler125Column), value, Me.dtF24_088.Filler125Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
