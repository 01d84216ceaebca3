Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_097
	Inherits DataSetBase
	
    Partial Public Class _740_097Row
        Inherits DataRowBase

#Region " CredAnnCorrF22 "

        ReadOnly Property CredAnnCorrF22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.CredAnnCorrF22Column), dt740_097.CredAnnCorrF22Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " CredAnnCorrF23 "

        Property CredAnnCorrF23() As Long
            Get
                Return GetFieldlong(Me(dt740_097.CredAnnCorrF23Column), dt740_097.CredAnnCorrF23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.CredAnnCorrF23Column), Value, dt740_097.CredAnnCorrF23Column.ColumnName)
            End Set
        End Property

        ReadOnly Property CredAnnCorrF23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.CredAnnCorrF23Column), dt740_097.CredAnnCorrF23Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " AnnoErogLibF2 "

        Property AnnoErogLibF2() As String
            Get
                Return GetFieldString(Me(dt740_097.AnnoErogLibF2Column), dt740_097.AnnoErogLibF2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_097.AnnoErogLibF2Column), Value, dt740_097.AnnoErogLibF2Column.ColumnName)
            End Set
        End Property

#End Region

#Region " AnnoConcG6 "

        Property AnnoConcG6() As String
            Get
                Return GetFieldString(Me(dt740_097.AnnoConcG6Column), dt740_097.AnnoConcG6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_097.AnnoConcG6Column), Value, dt740_097.AnnoConcG6Column.ColumnName)
            End Set
        End Property

#End Region

#Region " AnnoConcG1 "

        Property AnnoConcG1() As String
            Get
                Return GetFieldString(Me(dt740_097.AnnoConcG1Column), dt740_097.AnnoConcG1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_097.AnnoConcG1Column), Value, dt740_097.AnnoConcG1Column.ColumnName)
            End Set
        End Property

#End Region

#Region " AnnoSosSpeF9 "

        Property AnnoSosSpeF9() As String
            Get
                Return GetFieldString(Me(dt740_097.AnnoSosSpeF9Column), dt740_097.AnnoSosSpeF9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_097.AnnoSosSpeF9Column), Value, dt740_097.AnnoSosSpeF9Column.ColumnName)
            End Set
        End Property

#End Region

#Region " TrasfF24_9 "

        Property TrasfF24_9() As Long
            Get
                Return GetFieldlong(Me(dt740_097.TrasfF24_9Column), dt740_097.TrasfF24_9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.TrasfF24_9Column), Value, dt740_097.TrasfF24_9Column.ColumnName)
            End Set
        End Property

        ReadOnly Property TrasfF24_9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.TrasfF24_9Column), dt740_097.TrasfF24_9Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " AnnoH4 "

        Property AnnoH4() As String
            Get
                Return GetFieldString(Me(dt740_097.AnnoH4Column), dt740_097.AnnoH4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_097.AnnoH4Column), Value, dt740_097.AnnoH4Column.ColumnName)
            End Set
        End Property

#End Region

#Region " RataIH4 "

        Property RataIH4() As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIH4Column), dt740_097.RataIH4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.RataIH4Column), Value, dt740_097.RataIH4Column.ColumnName)
            End Set
        End Property

        ReadOnly Property RataIH4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIH4Column), dt740_097.RataIH4Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " RataIIH4 "

        Property RataIIH4() As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIIH4Column), dt740_097.RataIIH4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.RataIIH4Column), Value, dt740_097.RataIIH4Column.ColumnName)
            End Set
        End Property

        ReadOnly Property RataIIH4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIIH4Column), dt740_097.RataIIH4Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " RataIIIH4 "

        Property RataIIIH4() As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIIIH4Column), dt740_097.RataIIIH4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.RataIIIH4Column), Value, dt740_097.RataIIIH4Column.ColumnName)
            End Set
        End Property

        ReadOnly Property RataIIIH4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIIIH4Column), dt740_097.RataIIIH4Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " RataIVH4 "

        Property RataIVH4() As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIVH4Column), dt740_097.RataIVH4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.RataIVH4Column), Value, dt740_097.RataIVH4Column.ColumnName)
            End Set
        End Property

        ReadOnly Property RataIVH4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIVH4Column), dt740_097.RataIVH4Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " RataVH4 "

        Property RataVH4() As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataVH4Column), dt740_097.RataVH4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.RataVH4Column), Value, dt740_097.RataVH4Column.ColumnName)
            End Set
        End Property

        ReadOnly Property RataVH4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataVH4Column), dt740_097.RataVH4Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Anno3H "

        Property Anno3H() As String
            Get
                Return GetFieldString(Me(dt740_097.Anno3HColumn), dt740_097.Anno3HColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_097.Anno3HColumn), Value, dt740_097.Anno3HColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " RataI3H "

        Property RataI3H() As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataI3HColumn), dt740_097.RataI3HColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.RataI3HColumn), Value, dt740_097.RataI3HColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property RataI3H(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataI3HColumn), dt740_097.RataI3HColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " RataII3H "

        Property RataII3H() As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataII3HColumn), dt740_097.RataII3HColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.RataII3HColumn), Value, dt740_097.RataII3HColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property RataII3H(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataII3HColumn), dt740_097.RataII3HColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " RataIII3H "

        Property RataIII3H() As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIII3HColumn), dt740_097.RataIII3HColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.RataIII3HColumn), Value, dt740_097.RataIII3HColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property RataIII3H(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIII3HColumn), dt740_097.RataIII3HColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " RataIV3H "

        Property RataIV3H() As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIV3HColumn), dt740_097.RataIV3HColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.RataIV3HColumn), Value, dt740_097.RataIV3HColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property RataIV3H(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataIV3HColumn), dt740_097.RataIV3HColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " RataV3H "

        Property RataV3H() As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataV3HColumn), dt740_097.RataV3HColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.RataV3HColumn), Value, dt740_097.RataV3HColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property RataV3H(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.RataV3HColumn), dt740_097.RataV3HColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " AnnoH8 "

        Property AnnoH8() As String
            Get
                Return GetFieldString(Me(dt740_097.AnnoH8Column), dt740_097.AnnoH8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_097.AnnoH8Column), Value, dt740_097.AnnoH8Column.ColumnName)
            End Set
        End Property

#End Region

#Region " DiCuiCredH8 "

        Property DiCuiCredH8() As Long
            Get
                Return GetFieldlong(Me(dt740_097.DiCuiCredH8Column), dt740_097.DiCuiCredH8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.DiCuiCredH8Column), Value, dt740_097.DiCuiCredH8Column.ColumnName)
            End Set
        End Property

        ReadOnly Property DiCuiCredH8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.DiCuiCredH8Column), dt740_097.DiCuiCredH8Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " DiCuiCredH9 "

        Property DiCuiCredH9() As Long
            Get
                Return GetFieldlong(Me(dt740_097.DiCuiCredH9Column), dt740_097.DiCuiCredH9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.DiCuiCredH9Column), Value, dt740_097.DiCuiCredH9Column.ColumnName)
            End Set
        End Property

        ReadOnly Property DiCuiCredH9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.DiCuiCredH9Column), dt740_097.DiCuiCredH9Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " AnnoI1 "

        Property AnnoI1() As String
            Get
                Return GetFieldString(Me(dt740_097.AnnoI1Column), dt740_097.AnnoI1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_097.AnnoI1Column), Value, dt740_097.AnnoI1Column.ColumnName)
            End Set
        End Property

#End Region

#Region " DiCuiCredI1 "

        Property DiCuiCredI1() As Long
            Get
                Return GetFieldlong(Me(dt740_097.DiCuiCredI1Column), dt740_097.DiCuiCredI1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.DiCuiCredI1Column), Value, dt740_097.DiCuiCredI1Column.ColumnName)
            End Set
        End Property

        ReadOnly Property DiCuiCredI1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.DiCuiCredI1Column), dt740_097.DiCuiCredI1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " DiCuiCredI6 "

        Property DiCuiCredI6() As Long
            Get
                Return GetFieldlong(Me(dt740_097.DiCuiCredI6Column), dt740_097.DiCuiCredI6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.DiCuiCredI6Column), Value, dt740_097.DiCuiCredI6Column.ColumnName)
            End Set
        End Property

        ReadOnly Property DiCuiCredI6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.DiCuiCredI6Column), dt740_097.DiCuiCredI6Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " DiCuiCredI7 "

        Property DiCuiCredI7() As Long
            Get
                Return GetFieldlong(Me(dt740_097.DiCuiCredI7Column), dt740_097.DiCuiCredI7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.DiCuiCredI7Column), Value, dt740_097.DiCuiCredI7Column.ColumnName)
            End Set
        End Property

        ReadOnly Property DiCuiCredI7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.DiCuiCredI7Column), dt740_097.DiCuiCredI7Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

End Class
