Option Strict Off
Option Explicit On

Partial Public Class ds740_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.NumMesManMarMax5'.
        '''</summary>
        Public Property NumMesManMarMax5() As Short
            Get
                Dim dc As DataColumn = dt740_003.NumMesManMarMax5Column
                Dim outVal As Object = Me(dc)
                Dim val As Short = Me.GetFieldShort(outVal, dt740_003.NumMesManMarMax5Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.NumMesManMarMax5Column)
                Me.SetField(Of Short)(outVal, value, dt740_003.NumMesManMarMax5Column.ColumnName)
                Me(dt740_003.NumMesManMarMax5Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.NumMesMarMax5'.
        '''</summary>
        Public Property NumMesMarMax5() As Short
            Get
                Dim dc As DataColumn = dt740_003.NumMesMarMax5Column
                Dim outVal As Object = Me(dc)
                Dim val As Short = Me.GetFieldShort(outVal, dt740_003.NumMesMarMax5Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.NumMesMarMax5Column)
                Me.SetField(Of Short)(outVal, value, dt740_003.NumMesMarMax5Column.ColumnName)
                Me(dt740_003.NumMesMarMax5Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Parent6'.
        '''</summary>
        Public Property Parent6() As String
            Get
                Dim dc As DataColumn = dt740_003.Parent6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Parent6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent6 della tabella 740_003", value.ToString()))
                Else
                    Dim outVal As Object = Me(dt740_003.Parent6Column)
                    Me.SetField(Of String)(outVal, value, dt740_003.Parent6Column.ColumnName)
                    Me(dt740_003.Parent6Column) = outVal
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Cognome6'.
        '''</summary>
        Public Property Cognome6() As String
            Get
                Dim dc As DataColumn = dt740_003.Cognome6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Cognome6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.Cognome6Column)
                Me.SetField(Of String)(outVal, value, dt740_003.Cognome6Column.ColumnName)
                Me(dt740_003.Cognome6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Nome6'.
        '''</summary>
        Public Property Nome6() As String
            Get
                Dim dc As DataColumn = dt740_003.Nome6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Nome6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.Nome6Column)
                Me.SetField(Of String)(outVal, value, dt740_003.Nome6Column.ColumnName)
                Me(dt740_003.Nome6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Stampa6'.
        '''</summary>
        Public Property Stampa6() As String
            Get
                Dim dc As DataColumn = dt740_003.Stampa6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Stampa6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.Stampa6Column)
                Me.SetField(Of String)(outVal, value, dt740_003.Stampa6Column.ColumnName)
                Me(dt740_003.Stampa6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.DetrazD6'.
        '''</summary>
        Public Property DetrazD6() As Decimal
            Get
                Dim dc As DataColumn = dt740_003.DetrazD6Column
                Dim outVal As Object = Me(dc)
                Dim val As Decimal = Me.GetFieldDec(outVal, dt740_003.DetrazD6Column.ColumnName, False)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.DetrazD6Column)
                Me.SetField(Of Decimal)(outVal, value, dt740_003.DetrazD6Column.ColumnName)
                Me(dt740_003.DetrazD6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.DetrazD6'.
        '''</summary>
        Public ReadOnly Property DetrazD6(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As DataColumn = dt740_003.DetrazD6Column
                Dim outVal As Object = Me(dc)
                Dim val As Decimal = Me.GetFieldDec(outVal, dt740_003.DetrazD6Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.FlagDetr6'.
        '''</summary>
        Public Property FlagDetr6() As String
            Get
                Dim dc As DataColumn = dt740_003.FlagDetr6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.FlagDetr6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.FlagDetr6Column)
                Me.SetField(Of String)(outVal, value, dt740_003.FlagDetr6Column.ColumnName)
                Me(dt740_003.FlagDetr6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.DetrazC6'.
        '''</summary>
        Public Property DetrazC6() As Decimal
            Get
                Dim dc As DataColumn = dt740_003.DetrazC6Column
                Dim outVal As Object = Me(dc)
                Dim val As Decimal = Me.GetFieldDec(outVal, dt740_003.DetrazC6Column.ColumnName, False)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.DetrazC6Column)
                Me.SetField(Of Decimal)(outVal, value, dt740_003.DetrazC6Column.ColumnName)
                Me(dt740_003.DetrazC6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.DetrazC6'.
        '''</summary>
        Public ReadOnly Property DetrazC6(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As DataColumn = dt740_003.DetrazC6Column
                Dim outVal As Object = Me(dc)
                Dim val As Decimal = Me.GetFieldDec(outVal, dt740_003.DetrazC6Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.DatNas6'.
        '''</summary>
        Public Property DatNas6() As String
            Get
                Dim dc As DataColumn = dt740_003.DatNas6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.DatNas6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.DatNas6Column)
                Me.SetField(Of String)(outVal, value, dt740_003.DatNas6Column.ColumnName)
                Me(dt740_003.DatNas6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.NumMes6Man'.
        '''</summary>
        Public Property NumMes6Man() As Short
            Get
                Dim dc As DataColumn = dt740_003.NumMes6ManColumn
                Dim outVal As Object = Me(dc)
                Dim val As Short = Me.GetFieldShort(outVal, dt740_003.NumMes6ManColumn.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.NumMes6ManColumn)
                Me.SetField(Of Short)(outVal, value, dt740_003.NumMes6ManColumn.ColumnName)
                Me(dt740_003.NumMes6ManColumn) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.NumMes6'.
        '''</summary>
        Public Property NumMes6() As Short
            Get
                Dim dc As DataColumn = dt740_003.NumMes6Column
                Dim outVal As Object = Me(dc)
                Dim val As Short = Me.GetFieldShort(outVal, dt740_003.NumMes6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.NumMes6Column)
                Me.SetField(Of Short)(outVal, value, dt740_003.NumMes6Column.ColumnName)
                Me(dt740_003.NumMes6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.CodFis6'.
        '''</summary>
        Public Property CodFis6() As String
            Get
                Dim dc As DataColumn = dt740_003.CodFis6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.CodFis6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.CodFis6Column)
                Me.SetField(Of String)(outVal, value, dt740_003.CodFis6Column.ColumnName)
                Me(dt740_003.CodFis6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.CodCom6'.
        '''</summary>
        Public Property CodCom6() As String
            Get
                Dim dc As DataColumn = dt740_003.CodCom6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.CodCom6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.CodCom6Column)
                Me.SetField(Of String)(outVal, value, dt740_003.CodCom6Column.ColumnName)
                Me(dt740_003.CodCom6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Sesso6'.
        '''</summary>
        Public Property Sesso6() As String
            Get
                Dim dc As DataColumn = dt740_003.Sesso6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Sesso6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso6 della tabella 740_003", value.ToString()))
                Else
                    Dim outVal As Object = Me(dt740_003.Sesso6Column)
                    Me.SetField(Of String)(outVal, value, dt740_003.Sesso6Column.ColumnName)
                    Me(dt740_003.Sesso6Column) = outVal
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Affidamento6'.
        '''</summary>
        Public Property Affidamento6() As String
            Get
                Dim dc As DataColumn = dt740_003.Affidamento6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Affidamento6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.Affidamento6Column)
                Me.SetField(Of String)(outVal, value, dt740_003.Affidamento6Column.ColumnName)
                Me(dt740_003.Affidamento6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.AffidoPre6'.
        '''</summary>
        Public Property AffidoPre6() As String
            Get
                Dim dc As DataColumn = dt740_003.AffidoPre6Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.AffidoPre6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.AffidoPre6Column)
                Me.SetField(Of String)(outVal, value, dt740_003.AffidoPre6Column.ColumnName)
                Me(dt740_003.AffidoPre6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.NumMesManMarMax6'.
        '''</summary>
        Public Property NumMesManMarMax6() As Short
            Get
                Dim dc As DataColumn = dt740_003.NumMesManMarMax6Column
                Dim outVal As Object = Me(dc)
                Dim val As Short = Me.GetFieldShort(outVal, dt740_003.NumMesManMarMax6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.NumMesManMarMax6Column)
                Me.SetField(Of Short)(outVal, value, dt740_003.NumMesManMarMax6Column.ColumnName)
                Me(dt740_003.NumMesManMarMax6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.NumMesMarMax6'.
        '''</summary>
        Public Property NumMesMarMax6() As Short
            Get
                Dim dc As DataColumn = dt740_003.NumMesMarMax6Column
                Dim outVal As Object = Me(dc)
                Dim val As Short = Me.GetFieldShort(outVal, dt740_003.NumMesMarMax6Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.NumMesMarMax6Column)
                Me.SetField(Of Short)(outVal, value, dt740_003.NumMesMarMax6Column.ColumnName)
                Me(dt740_003.NumMesMarMax6Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Parent7'.
        '''</summary>
        Public Property Parent7() As String
            Get
                Dim dc As DataColumn = dt740_003.Parent7Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Parent7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent7 della tabella 740_003", value.ToString()))
                Else
                    Dim outVal As Object = Me(dt740_003.Parent7Column)
                    Me.SetField(Of String)(outVal, value, dt740_003.Parent7Column.ColumnName)
                    Me(dt740_003.Parent7Column) = outVal
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Cognome7'.
        '''</summary>
        Public Property Cognome7() As String
            Get
                Dim dc As DataColumn = dt740_003.Cognome7Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Cognome7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.Cognome7Column)
                Me.SetField(Of String)(outVal, value, dt740_003.Cognome7Column.ColumnName)
                Me(dt740_003.Cognome7Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Nome7'.
        '''</summary>
        Public Property Nome7() As String
            Get
                Dim dc As DataColumn = dt740_003.Nome7Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Nome7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.Nome7Column)
                Me.SetField(Of String)(outVal, value, dt740_003.Nome7Column.ColumnName)
                Me(dt740_003.Nome7Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Stampa7'.
        '''</summary>
        Public Property Stampa7() As String
            Get
                Dim dc As DataColumn = dt740_003.Stampa7Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Stampa7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.Stampa7Column)
                Me.SetField(Of String)(outVal, value, dt740_003.Stampa7Column.ColumnName)
                Me(dt740_003.Stampa7Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.DetrazD7'.
        '''</summary>
        Public Property DetrazD7() As Decimal
            Get
                Dim dc As DataColumn = dt740_003.DetrazD7Column
                Dim outVal As Object = Me(dc)
                Dim val As Decimal = Me.GetFieldDec(outVal, dt740_003.DetrazD7Column.ColumnName, False)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.DetrazD7Column)
                Me.SetField(Of Decimal)(outVal, value, dt740_003.DetrazD7Column.ColumnName)
                Me(dt740_003.DetrazD7Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.DetrazD7'.
        '''</summary>
        Public ReadOnly Property DetrazD7(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As DataColumn = dt740_003.DetrazD7Column
                Dim outVal As Object = Me(dc)
                Dim val As Decimal = Me.GetFieldDec(outVal, dt740_003.DetrazD7Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.FlagDetr7'.
        '''</summary>
        Public Property FlagDetr7() As String
            Get
                Dim dc As DataColumn = dt740_003.FlagDetr7Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.FlagDetr7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.FlagDetr7Column)
                Me.SetField(Of String)(outVal, value, dt740_003.FlagDetr7Column.ColumnName)
                Me(dt740_003.FlagDetr7Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.DetrazC7'.
        '''</summary>
        Public Property DetrazC7() As Decimal
            Get
                Dim dc As DataColumn = dt740_003.DetrazC7Column
                Dim outVal As Object = Me(dc)
                Dim val As Decimal = Me.GetFieldDec(outVal, dt740_003.DetrazC7Column.ColumnName, False)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.DetrazC7Column)
                Me.SetField(Of Decimal)(outVal, value, dt740_003.DetrazC7Column.ColumnName)
                Me(dt740_003.DetrazC7Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.DetrazC7'.
        '''</summary>
        Public ReadOnly Property DetrazC7(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As DataColumn = dt740_003.DetrazC7Column
                Dim outVal As Object = Me(dc)
                Dim val As Decimal = Me.GetFieldDec(outVal, dt740_003.DetrazC7Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.DatNas7'.
        '''</summary>
        Public Property DatNas7() As String
            Get
                Dim dc As DataColumn = dt740_003.DatNas7Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.DatNas7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.DatNas7Column)
                Me.SetField(Of String)(outVal, value, dt740_003.DatNas7Column.ColumnName)
                Me(dt740_003.DatNas7Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.NumMes7Man'.
        '''</summary>
        Public Property NumMes7Man() As Short
            Get
                Dim dc As DataColumn = dt740_003.NumMes7ManColumn
                Dim outVal As Object = Me(dc)
                Dim val As Short = Me.GetFieldShort(outVal, dt740_003.NumMes7ManColumn.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.NumMes7ManColumn)
                Me.SetField(Of Short)(outVal, value, dt740_003.NumMes7ManColumn.ColumnName)
                Me(dt740_003.NumMes7ManColumn) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.NumMes7'.
        '''</summary>
        Public Property NumMes7() As Short
            Get
                Dim dc As DataColumn = dt740_003.NumMes7Column
                Dim outVal As Object = Me(dc)
                Dim val As Short = Me.GetFieldShort(outVal, dt740_003.NumMes7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.NumMes7Column)
                Me.SetField(Of Short)(outVal, value, dt740_003.NumMes7Column.ColumnName)
                Me(dt740_003.NumMes7Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.CodFis7'.
        '''</summary>
        Public Property CodFis7() As String
            Get
                Dim dc As DataColumn = dt740_003.CodFis7Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.CodFis7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.CodFis7Column)
                Me.SetField(Of String)(outVal, value, dt740_003.CodFis7Column.ColumnName)
                Me(dt740_003.CodFis7Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.CodCom7'.
        '''</summary>
        Public Property CodCom7() As String
            Get
                Dim dc As DataColumn = dt740_003.CodCom7Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.CodCom7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.CodCom7Column)
                Me.SetField(Of String)(outVal, value, dt740_003.CodCom7Column.ColumnName)
                Me(dt740_003.CodCom7Column) = outVal
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Sesso7'.
        '''</summary>
        Public Property Sesso7() As String
            Get
                Dim dc As DataColumn = dt740_003.Sesso7Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Sesso7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso7 della tabella 740_003", value.ToString()))
                Else
                    Dim outVal As Object = Me(dt740_003.Sesso7Column)
                    Me.SetField(Of String)(outVal, value, dt740_003.Sesso7Column.ColumnName)
                    Me(dt740_003.Sesso7Column) = outVal
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named DataColumn '740_003.Affidamento7'.
        '''</summary>
        Public Property Affidamento7() As String
            Get
                Dim dc As DataColumn = dt740_003.Affidamento7Column
                Dim outVal As Object = Me(dc)
                Dim val As String = Me.GetFieldString(outVal, dt740_003.Affidamento7Column.ColumnName)
                If Not Object.Equals(Me(dc), outVal) Then Me(dc) = outVal
                Return val
            End Get
            Set
                Dim outVal As Object = Me(dt740_003.Affidamento7Column)
                Me.SetField(Of String)(outVal, value, dt740_003.Affidamento7Column.ColumnName)
                Me(dt740_003.Affidamento7Column) = outVal
            End Set
        End Property
    End Class
    
End Class
