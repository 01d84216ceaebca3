Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_138
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_138 As _740_138DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_138")) Is Nothing) Then
                Me.Tables.Add(New _740_138DataTable(ds.Tables("740_138")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_138 = CType(Me.Tables("740_138"),_740_138DataTable)
        If (Not (Me.dt740_138) Is Nothing) Then
            Me.dt740_138.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_138"
        Me.EnforceConstraints = true
        Me.dt740_138 = New _740_138DataTable
        Me.Tables.Add(Me.dt740_138)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim Table As Global.System.Data.DataTable
        For Each Table In Me.Tables
            If Object.Equals(Table.GetType, objtype) Then
                Return Table
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_138() As _740_138DataTable
        Get
            Return Me.dt740_138
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_138 = CType(MyBase.Clone,ds740_138)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_138DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcChiaveMov As Global.System.Data.DataColumn
        
        Private dcCodFis As Global.System.Data.DataColumn
        
        Private dcCognome As Global.System.Data.DataColumn
        
        Private dcNome As Global.System.Data.DataColumn
        
        Private dcTelefono As Global.System.Data.DataColumn
        
        Private dcEMail As Global.System.Data.DataColumn
        
        Private dcRighi_1 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_1 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_1 As Global.System.Data.DataColumn
        
        Private dcRighi_2 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_2 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_2 As Global.System.Data.DataColumn
        
        Private dcRighi_3 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_3 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_3 As Global.System.Data.DataColumn
        
        Private dcRighi_4 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_4 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_4 As Global.System.Data.DataColumn
        
        Private dcRighi_5 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_5 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_5 As Global.System.Data.DataColumn
        
        Private dcRighi_6 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_6 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_6 As Global.System.Data.DataColumn
        
        Private dcRighi_7 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_7 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_7 As Global.System.Data.DataColumn
        
        Private dcRighi_8 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_8 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_8 As Global.System.Data.DataColumn
        
        Private dcRighi_9 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_9 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_9 As Global.System.Data.DataColumn
        
        Private dcRighi_10 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_10 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_10 As Global.System.Data.DataColumn
        
        Private dcRighi_11 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_11 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_11 As Global.System.Data.DataColumn
        
        Private dcRighi_12 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_12 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_12 As Global.System.Data.DataColumn
        
        Private dcRighi_13 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_13 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_13 As Global.System.Data.DataColumn
        
        Private dcRighi_14 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_14 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_14 As Global.System.Data.DataColumn
        
        Private dcRighi_15 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_15 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_15 As Global.System.Data.DataColumn
        
        Private dcRighi_16 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_16 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_16 As Global.System.Data.DataColumn
        
        Private dcRighi_17 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_17 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_17 As Global.System.Data.DataColumn
        
        Private dcRighi_18 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_18 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_18 As Global.System.Data.DataColumn
        
        Private dcRighi_19 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_19 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_19 As Global.System.Data.DataColumn
        
        Private dcRighi_20 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_20 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_20 As Global.System.Data.DataColumn
        
        Private dcRighi_21 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_21 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_21 As Global.System.Data.DataColumn
        
        Private dcRighi_22 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_22 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_22 As Global.System.Data.DataColumn
        
        Private dcRighi_23 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_23 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_23 As Global.System.Data.DataColumn
        
        Private dcRighi_24 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_24 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_24 As Global.System.Data.DataColumn
        
        Private dcRighi_25 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_25 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_25 As Global.System.Data.DataColumn
        
        Private dcRighi_26 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_26 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_26 As Global.System.Data.DataColumn
        
        Private dcRighi_27 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_27 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_27 As Global.System.Data.DataColumn
        
        Private dcRighi_28 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_28 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_28 As Global.System.Data.DataColumn
        
        Private dcRighi_29 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_29 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_29 As Global.System.Data.DataColumn
        
        Private dcRighi_30 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_30 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_30 As Global.System.Data.DataColumn
        
        Private dcRighi_31 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_31 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_31 As Global.System.Data.DataColumn
        
        Private dcRighi_32 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_32 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_32 As Global.System.Data.DataColumn
        
        Private dcRighi_33 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_33 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_33 As Global.System.Data.DataColumn
        
        Private dcRighi_34 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_34 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_34 As Global.System.Data.DataColumn
        
        Private dcRighi_35 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereOld_35 As Global.System.Data.DataColumn
        
        Private dcSpesaOnereCorr_35 As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_ProcessId As Global.System.Data.DataColumn
        
        Private dcSys_UserNumber As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_138")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcCognome = MyBase.Columns("Cognome")
            Me.dcNome = MyBase.Columns("Nome")
            Me.dcTelefono = MyBase.Columns("Telefono")
            Me.dcEMail = MyBase.Columns("EMail")
            Me.dcRighi_1 = MyBase.Columns("Righi_1")
            Me.dcSpesaOnereOld_1 = MyBase.Columns("SpesaOnereOld_1")
            Me.dcSpesaOnereCorr_1 = MyBase.Columns("SpesaOnereCorr_1")
            Me.dcRighi_2 = MyBase.Columns("Righi_2")
            Me.dcSpesaOnereOld_2 = MyBase.Columns("SpesaOnereOld_2")
            Me.dcSpesaOnereCorr_2 = MyBase.Columns("SpesaOnereCorr_2")
            Me.dcRighi_3 = MyBase.Columns("Righi_3")
            Me.dcSpesaOnereOld_3 = MyBase.Columns("SpesaOnereOld_3")
            Me.dcSpesaOnereCorr_3 = MyBase.Columns("SpesaOnereCorr_3")
            Me.dcRighi_4 = MyBase.Columns("Righi_4")
            Me.dcSpesaOnereOld_4 = MyBase.Columns("SpesaOnereOld_4")
            Me.dcSpesaOnereCorr_4 = MyBase.Columns("SpesaOnereCorr_4")
            Me.dcRighi_5 = MyBase.Columns("Righi_5")
            Me.dcSpesaOnereOld_5 = MyBase.Columns("SpesaOnereOld_5")
            Me.dcSpesaOnereCorr_5 = MyBase.Columns("SpesaOnereCorr_5")
            Me.dcRighi_6 = MyBase.Columns("Righi_6")
            Me.dcSpesaOnereOld_6 = MyBase.Columns("SpesaOnereOld_6")
            Me.dcSpesaOnereCorr_6 = MyBase.Columns("SpesaOnereCorr_6")
            Me.dcRighi_7 = MyBase.Columns("Righi_7")
            Me.dcSpesaOnereOld_7 = MyBase.Columns("SpesaOnereOld_7")
            Me.dcSpesaOnereCorr_7 = MyBase.Columns("SpesaOnereCorr_7")
            Me.dcRighi_8 = MyBase.Columns("Righi_8")
            Me.dcSpesaOnereOld_8 = MyBase.Columns("SpesaOnereOld_8")
            Me.dcSpesaOnereCorr_8 = MyBase.Columns("SpesaOnereCorr_8")
            Me.dcRighi_9 = MyBase.Columns("Righi_9")
            Me.dcSpesaOnereOld_9 = MyBase.Columns("SpesaOnereOld_9")
            Me.dcSpesaOnereCorr_9 = MyBase.Columns("SpesaOnereCorr_9")
            Me.dcRighi_10 = MyBase.Columns("Righi_10")
            Me.dcSpesaOnereOld_10 = MyBase.Columns("SpesaOnereOld_10")
            Me.dcSpesaOnereCorr_10 = MyBase.Columns("SpesaOnereCorr_10")
            Me.dcRighi_11 = MyBase.Columns("Righi_11")
            Me.dcSpesaOnereOld_11 = MyBase.Columns("SpesaOnereOld_11")
            Me.dcSpesaOnereCorr_11 = MyBase.Columns("SpesaOnereCorr_11")
            Me.dcRighi_12 = MyBase.Columns("Righi_12")
            Me.dcSpesaOnereOld_12 = MyBase.Columns("SpesaOnereOld_12")
            Me.dcSpesaOnereCorr_12 = MyBase.Columns("SpesaOnereCorr_12")
            Me.dcRighi_13 = MyBase.Columns("Righi_13")
            Me.dcSpesaOnereOld_13 = MyBase.Columns("SpesaOnereOld_13")
            Me.dcSpesaOnereCorr_13 = MyBase.Columns("SpesaOnereCorr_13")
            Me.dcRighi_14 = MyBase.Columns("Righi_14")
            Me.dcSpesaOnereOld_14 = MyBase.Columns("SpesaOnereOld_14")
            Me.dcSpesaOnereCorr_14 = MyBase.Columns("SpesaOnereCorr_14")
            Me.dcRighi_15 = MyBase.Columns("Righi_15")
            Me.dcSpesaOnereOld_15 = MyBase.Columns("SpesaOnereOld_15")
            Me.dcSpesaOnereCorr_15 = MyBase.Columns("SpesaOnereCorr_15")
            Me.dcRighi_16 = MyBase.Columns("Righi_16")
            Me.dcSpesaOnereOld_16 = MyBase.Columns("SpesaOnereOld_16")
            Me.dcSpesaOnereCorr_16 = MyBase.Columns("SpesaOnereCorr_16")
            Me.dcRighi_17 = MyBase.Columns("Righi_17")
            Me.dcSpesaOnereOld_17 = MyBase.Columns("SpesaOnereOld_17")
            Me.dcSpesaOnereCorr_17 = MyBase.Columns("SpesaOnereCorr_17")
            Me.dcRighi_18 = MyBase.Columns("Righi_18")
            Me.dcSpesaOnereOld_18 = MyBase.Columns("SpesaOnereOld_18")
            Me.dcSpesaOnereCorr_18 = MyBase.Columns("SpesaOnereCorr_18")
            Me.dcRighi_19 = MyBase.Columns("Righi_19")
            Me.dcSpesaOnereOld_19 = MyBase.Columns("SpesaOnereOld_19")
            Me.dcSpesaOnereCorr_19 = MyBase.Columns("SpesaOnereCorr_19")
            Me.dcRighi_20 = MyBase.Columns("Righi_20")
            Me.dcSpesaOnereOld_20 = MyBase.Columns("SpesaOnereOld_20")
            Me.dcSpesaOnereCorr_20 = MyBase.Columns("SpesaOnereCorr_20")
            Me.dcRighi_21 = MyBase.Columns("Righi_21")
            Me.dcSpesaOnereOld_21 = MyBase.Columns("SpesaOnereOld_21")
            Me.dcSpesaOnereCorr_21 = MyBase.Columns("SpesaOnereCorr_21")
            Me.dcRighi_22 = MyBase.Columns("Righi_22")
            Me.dcSpesaOnereOld_22 = MyBase.Columns("SpesaOnereOld_22")
            Me.dcSpesaOnereCorr_22 = MyBase.Columns("SpesaOnereCorr_22")
            Me.dcRighi_23 = MyBase.Columns("Righi_23")
            Me.dcSpesaOnereOld_23 = MyBase.Columns("SpesaOnereOld_23")
            Me.dcSpesaOnereCorr_23 = MyBase.Columns("SpesaOnereCorr_23")
            Me.dcRighi_24 = MyBase.Columns("Righi_24")
            Me.dcSpesaOnereOld_24 = MyBase.Columns("SpesaOnereOld_24")
            Me.dcSpesaOnereCorr_24 = MyBase.Columns("SpesaOnereCorr_24")
            Me.dcRighi_25 = MyBase.Columns("Righi_25")
            Me.dcSpesaOnereOld_25 = MyBase.Columns("SpesaOnereOld_25")
            Me.dcSpesaOnereCorr_25 = MyBase.Columns("SpesaOnereCorr_25")
            Me.dcRighi_26 = MyBase.Columns("Righi_26")
            Me.dcSpesaOnereOld_26 = MyBase.Columns("SpesaOnereOld_26")
            Me.dcSpesaOnereCorr_26 = MyBase.Columns("SpesaOnereCorr_26")
            Me.dcRighi_27 = MyBase.Columns("Righi_27")
            Me.dcSpesaOnereOld_27 = MyBase.Columns("SpesaOnereOld_27")
            Me.dcSpesaOnereCorr_27 = MyBase.Columns("SpesaOnereCorr_27")
            Me.dcRighi_28 = MyBase.Columns("Righi_28")
            Me.dcSpesaOnereOld_28 = MyBase.Columns("SpesaOnereOld_28")
            Me.dcSpesaOnereCorr_28 = MyBase.Columns("SpesaOnereCorr_28")
            Me.dcRighi_29 = MyBase.Columns("Righi_29")
            Me.dcSpesaOnereOld_29 = MyBase.Columns("SpesaOnereOld_29")
            Me.dcSpesaOnereCorr_29 = MyBase.Columns("SpesaOnereCorr_29")
            Me.dcRighi_30 = MyBase.Columns("Righi_30")
            Me.dcSpesaOnereOld_30 = MyBase.Columns("SpesaOnereOld_30")
            Me.dcSpesaOnereCorr_30 = MyBase.Columns("SpesaOnereCorr_30")
            Me.dcRighi_31 = MyBase.Columns("Righi_31")
            Me.dcSpesaOnereOld_31 = MyBase.Columns("SpesaOnereOld_31")
            Me.dcSpesaOnereCorr_31 = MyBase.Columns("SpesaOnereCorr_31")
            Me.dcRighi_32 = MyBase.Columns("Righi_32")
            Me.dcSpesaOnereOld_32 = MyBase.Columns("SpesaOnereOld_32")
            Me.dcSpesaOnereCorr_32 = MyBase.Columns("SpesaOnereCorr_32")
            Me.dcRighi_33 = MyBase.Columns("Righi_33")
            Me.dcSpesaOnereOld_33 = MyBase.Columns("SpesaOnereOld_33")
            Me.dcSpesaOnereCorr_33 = MyBase.Columns("SpesaOnereCorr_33")
            Me.dcRighi_34 = MyBase.Columns("Righi_34")
            Me.dcSpesaOnereOld_34 = MyBase.Columns("SpesaOnereOld_34")
            Me.dcSpesaOnereCorr_34 = MyBase.Columns("SpesaOnereCorr_34")
            Me.dcRighi_35 = MyBase.Columns("Righi_35")
            Me.dcSpesaOnereOld_35 = MyBase.Columns("SpesaOnereOld_35")
            Me.dcSpesaOnereCorr_35 = MyBase.Columns("SpesaOnereCorr_35")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        
    End Class
    
End Class
