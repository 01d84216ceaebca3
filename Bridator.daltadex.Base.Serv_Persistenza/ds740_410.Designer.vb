Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_410
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_410 As _740_410DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    'Costruttore per la deserializzazione binaria, necessario ai fini della proprieta Remoting
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim buf As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (buf) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(buf)))
            If (Not (ds.Tables("740_410")) Is Nothing) Then
                Me.Tables.Add(New _740_410DataTable(ds.Tables("740_410")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_410 = CType(Me.Tables("740_410"),_740_410DataTable)
        If (Not (Me.dt740_410) Is Nothing) Then
            Me.dt740_410.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_410"
        Me.EnforceConstraints = true
        Me.dt740_410 = New _740_410DataTable
        Me.Tables.Add(Me.dt740_410)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As System.Data.DataTable In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_410() As _740_410DataTable
        Get
            Return Me.dt740_410
        End Get
    End Property
    
    Public Overloads Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_410 = CType(MyBase.Clone,ds740_410)
        cln.InitVars
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_410DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcO1Opz1 As Global.System.Data.DataColumn
        
        Private dcO2Opz1 As Global.System.Data.DataColumn
        
        Private dcO2Rev2 As Global.System.Data.DataColumn
        
        Private dcO3Rin1 As Global.System.Data.DataColumn
        
        Private dcO3Rev2 As Global.System.Data.DataColumn
        
        Private dcO3Opz3 As Global.System.Data.DataColumn
        
        Private dcO3Rev4 As Global.System.Data.DataColumn
        
        Private dcO3Opz5 As Global.System.Data.DataColumn
        
        Private dcO3Rev6 As Global.System.Data.DataColumn
        
        Private dcO4Opz1 As Global.System.Data.DataColumn
        
        Private dcO4Rev2 As Global.System.Data.DataColumn
        
        Private dcO5Opz1 As Global.System.Data.DataColumn
        
        Private dcO5Rev2 As Global.System.Data.DataColumn
        
        Private dcO6Opz1 As Global.System.Data.DataColumn
        
        Private dcO6Rev2 As Global.System.Data.DataColumn
        
        Private dcO7Opz1 As Global.System.Data.DataColumn
        
        Private dcO7Rev2 As Global.System.Data.DataColumn
        
        Private dcO8Opz1 As Global.System.Data.DataColumn
        
        Private dcO8Rev2 As Global.System.Data.DataColumn
        
        Private dcO9Opz1 As Global.System.Data.DataColumn
        
        Private dcO9Opz2 As Global.System.Data.DataColumn
        
        Private dcO9Opz3 As Global.System.Data.DataColumn
        
        Private dcO9Rev4 As Global.System.Data.DataColumn
        
        Private dcO9Rev5 As Global.System.Data.DataColumn
        
        Private dcO10OpzBe As Global.System.Data.DataColumn
        
        Private dcO10OpzDe As Global.System.Data.DataColumn
        
        Private dcO10OpzDk As Global.System.Data.DataColumn
        
        Private dcO10OpzEl As Global.System.Data.DataColumn
        
        Private dcO10OpzEs As Global.System.Data.DataColumn
        
        Private dcO10OpzFr As Global.System.Data.DataColumn
        
        Private dcO10OpzXi As Global.System.Data.DataColumn
        
        Private dcO10OpzIe As Global.System.Data.DataColumn
        
        Private dcO10OpzLu As Global.System.Data.DataColumn
        
        Private dcO10OpzNl As Global.System.Data.DataColumn
        
        Private dcO10OpzPt As Global.System.Data.DataColumn
        
        Private dcO10OpzSm As Global.System.Data.DataColumn
        
        Private dcO10OpzAt As Global.System.Data.DataColumn
        
        Private dcO10OpzFi As Global.System.Data.DataColumn
        
        Private dcO10OpzSe As Global.System.Data.DataColumn
        
        Private dcO10OpzCy As Global.System.Data.DataColumn
        
        Private dcO10OpzEe As Global.System.Data.DataColumn
        
        Private dcO10OpzLv As Global.System.Data.DataColumn
        
        Private dcO10OpzLt As Global.System.Data.DataColumn
        
        Private dcO10OpzMt As Global.System.Data.DataColumn
        
        Private dcO10OpzPl As Global.System.Data.DataColumn
        
        Private dcO10OpzCz As Global.System.Data.DataColumn
        
        Private dcO10OpzSk As Global.System.Data.DataColumn
        
        Private dcO10OpzSi As Global.System.Data.DataColumn
        
        Private dcO10OpzHu As Global.System.Data.DataColumn
        
        Private dcO10OpzBG As Global.System.Data.DataColumn
        
        Private dcO10OpzRO As Global.System.Data.DataColumn
        
        Private dcO10OpzHR As Global.System.Data.DataColumn
        
        Private dcO11RevBe As Global.System.Data.DataColumn
        
        Private dcO11RevDe As Global.System.Data.DataColumn
        
        Private dcO11RevDk As Global.System.Data.DataColumn
        
        Private dcO11RevEl As Global.System.Data.DataColumn
        
        Private dcO11RevEs As Global.System.Data.DataColumn
        
        Private dcO11RevFr As Global.System.Data.DataColumn
        
        Private dcO11RevXi As Global.System.Data.DataColumn
        
        Private dcO11RevIe As Global.System.Data.DataColumn
        
        Private dcO11RevLu As Global.System.Data.DataColumn
        
        Private dcO11RevNl As Global.System.Data.DataColumn
        
        Private dcO11RevPt As Global.System.Data.DataColumn
        
        Private dcO11RevSm As Global.System.Data.DataColumn
        
        Private dcO11RevAt As Global.System.Data.DataColumn
        
        Private dcO11RevFi As Global.System.Data.DataColumn
        
        Private dcO11RevSe As Global.System.Data.DataColumn
        
        Private dcO11RevCY As Global.System.Data.DataColumn
        
        Private dcO11RevEE As Global.System.Data.DataColumn
        
        Private dcO11RevLV As Global.System.Data.DataColumn
        
        Private dcO11RevLT As Global.System.Data.DataColumn
        
        Private dcO11RevMT As Global.System.Data.DataColumn
        
        Private dcO11RevPL As Global.System.Data.DataColumn
        
        Private dcO11RevCZ As Global.System.Data.DataColumn
        
        Private dcO11RevSK As Global.System.Data.DataColumn
        
        Private dcO11RevSI As Global.System.Data.DataColumn
        
        Private dcO11RevHU As Global.System.Data.DataColumn
        
        Private dcO11RevBG As Global.System.Data.DataColumn
        
        Private dcO11RevRO As Global.System.Data.DataColumn
        
        Private dcO11RevHR As Global.System.Data.DataColumn
        
        Private dcO12Opz1 As Global.System.Data.DataColumn
        
        Private dcO12Rev2 As Global.System.Data.DataColumn
        
        Private dcO13Opz1 As Global.System.Data.DataColumn
        
        Private dcO13Opz2 As Global.System.Data.DataColumn
        
        Private dcO13Rev3 As Global.System.Data.DataColumn
        
        Private dcO13Opz4 As Global.System.Data.DataColumn
        
        Private dcO14Opz1 As Global.System.Data.DataColumn
        
        Private dcO14Rev2 As Global.System.Data.DataColumn
        
        Private dcO15Opz1 As Global.System.Data.DataColumn
        
        Private dcO15Rev2 As Global.System.Data.DataColumn
        
        Private dcO16OpzBe As Global.System.Data.DataColumn
        
        Private dcO16OpzDe As Global.System.Data.DataColumn
        
        Private dcO16OpzDk As Global.System.Data.DataColumn
        
        Private dcO16OpzEl As Global.System.Data.DataColumn
        
        Private dcO16OpzEs As Global.System.Data.DataColumn
        
        Private dcO16OpzFr As Global.System.Data.DataColumn
        
        Private dcO16OpzIe As Global.System.Data.DataColumn
        
        Private dcO16OpzLu As Global.System.Data.DataColumn
        
        Private dcO16OpzNl As Global.System.Data.DataColumn
        
        Private dcO16OpzPt As Global.System.Data.DataColumn
        
        Private dcO16OpzAt As Global.System.Data.DataColumn
        
        Private dcO16OpzFi As Global.System.Data.DataColumn
        
        Private dcO16OpzSe As Global.System.Data.DataColumn
        
        Private dcO16OpzCy As Global.System.Data.DataColumn
        
        Private dcO16OpzEe As Global.System.Data.DataColumn
        
        Private dcO16OpzLv As Global.System.Data.DataColumn
        
        Private dcO16OpzLt As Global.System.Data.DataColumn
        
        Private dcO16OpzMt As Global.System.Data.DataColumn
        
        Private dcO16OpzPl As Global.System.Data.DataColumn
        
        Private dcO16OpzCz As Global.System.Data.DataColumn
        
        Private dcO16OpzSk As Global.System.Data.DataColumn
        
        Private dcO16OpzSi As Global.System.Data.DataColumn
        
        Private dcO16OpzHu As Global.System.Data.DataColumn
        
        Private dcO16OpzBG As Global.System.Data.DataColumn
        
        Private dcO16OpzRO As Global.System.Data.DataColumn
        
        Private dcO16OpzHR As Global.System.Data.DataColumn
        
        Private dcO17RevBe As Global.System.Data.DataColumn
        
        Private dcO17RevDe As Global.System.Data.DataColumn
        
        Private dcO17RevDk As Global.System.Data.DataColumn
        
        Private dcO17RevEl As Global.System.Data.DataColumn
        
        Private dcO17RevEs As Global.System.Data.DataColumn
        
        Private dcO17RevFr As Global.System.Data.DataColumn
        
        Private dcO17RevIe As Global.System.Data.DataColumn
        
        Private dcO17RevLu As Global.System.Data.DataColumn
        
        Private dcO17RevNl As Global.System.Data.DataColumn
        
        Private dcO17RevPt As Global.System.Data.DataColumn
        
        Private dcO17RevAt As Global.System.Data.DataColumn
        
        Private dcO17RevFi As Global.System.Data.DataColumn
        
        Private dcO17RevSe As Global.System.Data.DataColumn
        
        Private dcO17RevCy As Global.System.Data.DataColumn
        
        Private dcO17RevEe As Global.System.Data.DataColumn
        
        Private dcO17RevLv As Global.System.Data.DataColumn
        
        Private dcO17RevLt As Global.System.Data.DataColumn
        
        Private dcO17RevMt As Global.System.Data.DataColumn
        
        Private dcO17RevPl As Global.System.Data.DataColumn
        
        Private dcO17RevCz As Global.System.Data.DataColumn
        
        Private dcO17RevSk As Global.System.Data.DataColumn
        
        Private dcO17RevSi As Global.System.Data.DataColumn
        
        Private dcO17RevHu As Global.System.Data.DataColumn
        
        Private dcO17RevBG As Global.System.Data.DataColumn
        
        Private dcO17RevRO As Global.System.Data.DataColumn
        
        Private dcO17RevHR As Global.System.Data.DataColumn
        
        Private dcO18Opz1 As Global.System.Data.DataColumn
        
        Private dcO20Opz1 As Global.System.Data.DataColumn
        
        Private dcO20Rev2 As Global.System.Data.DataColumn
        
        Private dcO21Opz1 As Global.System.Data.DataColumn
        
        Private dcO21Rev2 As Global.System.Data.DataColumn
        
        Private dcO22Opz1 As Global.System.Data.DataColumn
        
        Private dcO22Rev2 As Global.System.Data.DataColumn
        
        Private dcO23Opz1 As Global.System.Data.DataColumn
        
        Private dcO23Rev2 As Global.System.Data.DataColumn
        
        Private dcO24Opz1 As Global.System.Data.DataColumn
        
        Private dcO24Rev2 As Global.System.Data.DataColumn
        
        Private dcO25Opz1 As Global.System.Data.DataColumn
        
        Private dcO25Rev2 As Global.System.Data.DataColumn
        
        Private dcO26Opz1 As Global.System.Data.DataColumn
        
        Private dcO26Rev2 As Global.System.Data.DataColumn
        
        Private dcO27Opz1 As Global.System.Data.DataColumn
        
        Private dcO30Opz1 As Global.System.Data.DataColumn
        
        Private dcO30Rev2 As Global.System.Data.DataColumn
        
        Private dcO31Opz1 As Global.System.Data.DataColumn
        
        Private dcO31Rev2 As Global.System.Data.DataColumn
        
        Private dcO32Opz1 As Global.System.Data.DataColumn
        
        Private dcO32Rev2 As Global.System.Data.DataColumn
        
        Private dcO33Opz1 As Global.System.Data.DataColumn
        
        Private dcO33Rev2 As Global.System.Data.DataColumn
        
        Private dcO34Opz1 As Global.System.Data.DataColumn
        
        Private dcO34Rev2 As Global.System.Data.DataColumn
        
        Private dcO34Rev3 As Global.System.Data.DataColumn
        
        Private dcO35Opz1 As Global.System.Data.DataColumn
        
        Private dcO35Rev2 As Global.System.Data.DataColumn
        
        Private dcO36Opz1 As Global.System.Data.DataColumn
        
        Private dcO36Rev2 As Global.System.Data.DataColumn
        
        Private dcO40Opz1 As Global.System.Data.DataColumn
        
        Private dcO40Rev2 As Global.System.Data.DataColumn
        
        Private dcO50Opz1 As Global.System.Data.DataColumn
        
        Private dcO50Rev2 As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_410")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcO1Opz1 = MyBase.Columns("O1Opz1")
            Me.dcO2Opz1 = MyBase.Columns("O2Opz1")
            Me.dcO2Rev2 = MyBase.Columns("O2Rev2")
            Me.dcO3Rin1 = MyBase.Columns("O3Rin1")
            Me.dcO3Rev2 = MyBase.Columns("O3Rev2")
            Me.dcO3Opz3 = MyBase.Columns("O3Opz3")
            Me.dcO3Rev4 = MyBase.Columns("O3Rev4")
            Me.dcO3Opz5 = MyBase.Columns("O3Opz5")
            Me.dcO3Rev6 = MyBase.Columns("O3Rev6")
            Me.dcO4Opz1 = MyBase.Columns("O4Opz1")
            Me.dcO4Rev2 = MyBase.Columns("O4Rev2")
            Me.dcO5Opz1 = MyBase.Columns("O5Opz1")
            Me.dcO5Rev2 = MyBase.Columns("O5Rev2")
            Me.dcO6Opz1 = MyBase.Columns("O6Opz1")
            Me.dcO6Rev2 = MyBase.Columns("O6Rev2")
            Me.dcO7Opz1 = MyBase.Columns("O7Opz1")
            Me.dcO7Rev2 = MyBase.Columns("O7Rev2")
            Me.dcO8Opz1 = MyBase.Columns("O8Opz1")
            Me.dcO8Rev2 = MyBase.Columns("O8Rev2")
            Me.dcO9Opz1 = MyBase.Columns("O9Opz1")
            Me.dcO9Opz2 = MyBase.Columns("O9Opz2")
            Me.dcO9Opz3 = MyBase.Columns("O9Opz3")
            Me.dcO9Rev4 = MyBase.Columns("O9Rev4")
            Me.dcO9Rev5 = MyBase.Columns("O9Rev5")
            Me.dcO10OpzBe = MyBase.Columns("O10OpzBe")
            Me.dcO10OpzDe = MyBase.Columns("O10OpzDe")
            Me.dcO10OpzDk = MyBase.Columns("O10OpzDk")
            Me.dcO10OpzEl = MyBase.Columns("O10OpzEl")
            Me.dcO10OpzEs = MyBase.Columns("O10OpzEs")
            Me.dcO10OpzFr = MyBase.Columns("O10OpzFr")
            Me.dcO10OpzXi = MyBase.Columns("O10OpzXi")
            Me.dcO10OpzIe = MyBase.Columns("O10OpzIe")
            Me.dcO10OpzLu = MyBase.Columns("O10OpzLu")
            Me.dcO10OpzNl = MyBase.Columns("O10OpzNl")
            Me.dcO10OpzPt = MyBase.Columns("O10OpzPt")
            Me.dcO10OpzSm = MyBase.Columns("O10OpzSm")
            Me.dcO10OpzAt = MyBase.Columns("O10OpzAt")
            Me.dcO10OpzFi = MyBase.Columns("O10OpzFi")
            Me.dcO10OpzSe = MyBase.Columns("O10OpzSe")
            Me.dcO10OpzCy = MyBase.Columns("O10OpzCy")
            Me.dcO10OpzEe = MyBase.Columns("O10OpzEe")
            Me.dcO10OpzLv = MyBase.Columns("O10OpzLv")
            Me.dcO10OpzLt = MyBase.Columns("O10OpzLt")
            Me.dcO10OpzMt = MyBase.Columns("O10OpzMt")
            Me.dcO10OpzPl = MyBase.Columns("O10OpzPl")
            Me.dcO10OpzCz = MyBase.Columns("O10OpzCz")
            Me.dcO10OpzSk = MyBase.Columns("O10OpzSk")
            Me.dcO10OpzSi = MyBase.Columns("O10OpzSi")
            Me.dcO10OpzHu = MyBase.Columns("O10OpzHu")
            Me.dcO10OpzBG = MyBase.Columns("O10OpzBG")
            Me.dcO10OpzRO = MyBase.Columns("O10OpzRO")
            Me.dcO10OpzHR = MyBase.Columns("O10OpzHR")
            Me.dcO11RevBe = MyBase.Columns("O11RevBe")
            Me.dcO11RevDe = MyBase.Columns("O11RevDe")
            Me.dcO11RevDk = MyBase.Columns("O11RevDk")
            Me.dcO11RevEl = MyBase.Columns("O11RevEl")
            Me.dcO11RevEs = MyBase.Columns("O11RevEs")
            Me.dcO11RevFr = MyBase.Columns("O11RevFr")
            Me.dcO11RevXi = MyBase.Columns("O11RevXi")
            Me.dcO11RevIe = MyBase.Columns("O11RevIe")
            Me.dcO11RevLu = MyBase.Columns("O11RevLu")
            Me.dcO11RevNl = MyBase.Columns("O11RevNl")
            Me.dcO11RevPt = MyBase.Columns("O11RevPt")
            Me.dcO11RevSm = MyBase.Columns("O11RevSm")
            Me.dcO11RevAt = MyBase.Columns("O11RevAt")
            Me.dcO11RevFi = MyBase.Columns("O11RevFi")
            Me.dcO11RevSe = MyBase.Columns("O11RevSe")
            Me.dcO11RevCY = MyBase.Columns("O11RevCY")
            Me.dcO11RevEE = MyBase.Columns("O11RevEE")
            Me.dcO11RevLV = MyBase.Columns("O11RevLV")
            Me.dcO11RevLT = MyBase.Columns("O11RevLT")
            Me.dcO11RevMT = MyBase.Columns("O11RevMT")
            Me.dcO11RevPL = MyBase.Columns("O11RevPL")
            Me.dcO11RevCZ = MyBase.Columns("O11RevCZ")
            Me.dcO11RevSK = MyBase.Columns("O11RevSK")
            Me.dcO11RevSI = MyBase.Columns("O11RevSI")
            Me.dcO11RevHU = MyBase.Columns("O11RevHU")
            Me.dcO11RevBG = MyBase.Columns("O11RevBG")
            Me.dcO11RevRO = MyBase.Columns("O11RevRO")
            Me.dcO11RevHR = MyBase.Columns("O11RevHR")
            Me.dcO12Opz1 = MyBase.Columns("O12Opz1")
            Me.dcO12Rev2 = MyBase.Columns("O12Rev2")
            Me.dcO13Opz1 = MyBase.Columns("O13Opz1")
            Me.dcO13Opz2 = MyBase.Columns("O13Opz2")
            Me.dcO13Rev3 = MyBase.Columns("O13Rev3")
            Me.dcO13Opz4 = MyBase.Columns("O13Opz4")
            Me.dcO14Opz1 = MyBase.Columns("O14Opz1")
            Me.dcO14Rev2 = MyBase.Columns("O14Rev2")
            Me.dcO15Opz1 = MyBase.Columns("O15Opz1")
            Me.dcO15Rev2 = MyBase.Columns("O15Rev2")
            Me.dcO16OpzBe = MyBase.Columns("O16OpzBe")
            Me.dcO16OpzDe = MyBase.Columns("O16OpzDe")
            Me.dcO16OpzDk = MyBase.Columns("O16OpzDk")
            Me.dcO16OpzEl = MyBase.Columns("O16OpzEl")
            Me.dcO16OpzEs = MyBase.Columns("O16OpzEs")
            Me.dcO16OpzFr = MyBase.Columns("O16OpzFr")
            Me.dcO16OpzIe = MyBase.Columns("O16OpzIe")
            Me.dcO16OpzLu = MyBase.Columns("O16OpzLu")
            Me.dcO16OpzNl = MyBase.Columns("O16OpzNl")
            Me.dcO16OpzPt = MyBase.Columns("O16OpzPt")
            Me.dcO16OpzAt = MyBase.Columns("O16OpzAt")
            Me.dcO16OpzFi = MyBase.Columns("O16OpzFi")
            Me.dcO16OpzSe = MyBase.Columns("O16OpzSe")
            Me.dcO16OpzCy = MyBase.Columns("O16OpzCy")
            Me.dcO16OpzEe = MyBase.Columns("O16OpzEe")
            Me.dcO16OpzLv = MyBase.Columns("O16OpzLv")
            Me.dcO16OpzLt = MyBase.Columns("O16OpzLt")
            Me.dcO16OpzMt = MyBase.Columns("O16OpzMt")
            Me.dcO16OpzPl = MyBase.Columns("O16OpzPl")
            Me.dcO16OpzCz = MyBase.Columns("O16OpzCz")
            Me.dcO16OpzSk = MyBase.Columns("O16OpzSk")
            Me.dcO16OpzSi = MyBase.Columns("O16OpzSi")
            Me.dcO16OpzHu = MyBase.Columns("O16OpzHu")
            Me.dcO16OpzBG = MyBase.Columns("O16OpzBG")
            Me.dcO16OpzRO = MyBase.Columns("O16OpzRO")
            Me.dcO16OpzHR = MyBase.Columns("O16OpzHR")
            Me.dcO17RevBe = MyBase.Columns("O17RevBe")
            Me.dcO17RevDe = MyBase.Columns("O17RevDe")
            Me.dcO17RevDk = MyBase.Columns("O17RevDk")
            Me.dcO17RevEl = MyBase.Columns("O17RevEl")
            Me.dcO17RevEs = MyBase.Columns("O17RevEs")
            Me.dcO17RevFr = MyBase.Columns("O17RevFr")
            Me.dcO17RevIe = MyBase.Columns("O17RevIe")
            Me.dcO17RevLu = MyBase.Columns("O17RevLu")
            Me.dcO17RevNl = MyBase.Columns("O17RevNl")
            Me.dcO17RevPt = MyBase.Columns("O17RevPt")
            Me.dcO17RevAt = MyBase.Columns("O17RevAt")
            Me.dcO17RevFi = MyBase.Columns("O17RevFi")
            Me.dcO17RevSe = MyBase.Columns("O17RevSe")
            Me.dcO17RevCy = MyBase.Columns("O17RevCy")
            Me.dcO17RevEe = MyBase.Columns("O17RevEe")
            Me.dcO17RevLv = MyBase.Columns("O17RevLv")
            Me.dcO17RevLt = MyBase.Columns("O17RevLt")
            Me.dcO17RevMt = MyBase.Columns("O17RevMt")
            Me.dcO17RevPl = MyBase.Columns("O17RevPl")
            Me.dcO17RevCz = MyBase.Columns("O17RevCz")
            Me.dcO17RevSk = MyBase.Columns("O17RevSk")
            Me.dcO17RevSi = MyBase.Columns("O17RevSi")
            Me.dcO17RevHu = MyBase.Columns("O17RevHu")
            Me.dcO17RevBG = MyBase.Columns("O17RevBG")
            Me.dcO17RevRO = MyBase.Columns("O17RevRO")
            Me.dcO17RevHR = MyBase.Columns("O17RevHR")
            Me.dcO18Opz1 = MyBase.Columns("O18Opz1")
            Me.dcO20Opz1 = MyBase.Columns("O20Opz1")
            Me.dcO20Rev2 = MyBase.Columns("O20Rev2")
            Me.dcO21Opz1 = MyBase.Columns("O21Opz1")
            Me.dcO21Rev2 = MyBase.Columns("O21Rev2")
            Me.dcO22Opz1 = MyBase.Columns("O22Opz1")
            Me.dcO22Rev2 = MyBase.Columns("O22Rev2")
            Me.dcO23Opz1 = MyBase.Columns("O23Opz1")
            Me.dcO23Rev2 = MyBase.Columns("O23Rev2")
            Me.dcO24Opz1 = MyBase.Columns("O24Opz1")
            Me.dcO24Rev2 = MyBase.Columns("O24Rev2")
            Me.dcO25Opz1 = MyBase.Columns("O25Opz1")
            Me.dcO25Rev2 = MyBase.Columns("O25Rev2")
            Me.dcO26Opz1 = MyBase.Columns("O26Opz1")
            Me.dcO26Rev2 = MyBase.Columns("O26Rev2")
            Me.dcO27Opz1 = MyBase.Columns("O27Opz1")
            Me.dcO30Opz1 = MyBase.Columns("O30Opz1")
            Me.dcO30Rev2 = MyBase.Columns("O30Rev2")
            Me.dcO31Opz1 = MyBase.Columns("O31Opz1")
            Me.dcO31Rev2 = MyBase.Columns("O31Rev2")
            Me.dcO32Opz1 = MyBase.Columns("O32Opz1")
            Me.dcO32Rev2 = MyBase.Columns("O32Rev2")
            Me.dcO33Opz1 = MyBase.Columns("O33Opz1")
            Me.dcO33Rev2 = MyBase.Columns("O33Rev2")
            Me.dcO34Opz1 = MyBase.Columns("O34Opz1")
            Me.dcO34Rev2 = MyBase.Columns("O34Rev2")
            Me.dcO34Rev3 = MyBase.Columns("O34Rev3")
            Me.dcO35Opz1 = MyBase.Columns("O35Opz1")
            Me.dcO35Rev2 = MyBase.Columns("O35Rev2")
            Me.dcO36Opz1 = MyBase.Columns("O36Opz1")
            Me.dcO36Rev2 = MyBase.Columns("O36Rev2")
            Me.dcO40Opz1 = MyBase.Columns("O40Opz1")
            Me.dcO40Rev2 = MyBase.Columns("O40Rev2")
            Me.dcO50Opz1 = MyBase.Columns("O50Opz1")
            Me.dcO50Rev2 = MyBase.Columns("O50Rev2")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class
