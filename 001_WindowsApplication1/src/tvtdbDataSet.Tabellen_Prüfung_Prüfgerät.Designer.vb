Option Strict Off
Option Explicit On

Partial Public Class tvtdbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrüfungDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrüfungRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPrüfungRow(ByVal Prüfdatum As Date, ByVal _I_ABL As Single, ByVal _R_PE As Single, ByVal _I_ERS As Single, ByVal Bemerkung As String, ByVal ID As Integer, ByVal Sichtprüfung_OK As Boolean, ByVal Funktionsprüfung_OK As Boolean, ByVal Prüfung_OK As Boolean, ByVal Prüfer_ID As Integer, ByVal Prüfling_ID As Integer, ByVal Prüfnorm As String, ByVal _R_ISO As Single, ByVal Prüfgerät_ID As Integer, ByVal _GW_I_ABL As Single, ByVal _GW_R_ISO As Single, ByVal _GW_R_PE As Single, ByVal _GW_I_ERS As Single, ByVal Prüfungsnummer As String, ByVal SK As String) As PrüfungRow
            Dim rowPrüfungRow As PrüfungRow = CType(Me.NewRow,PrüfungRow)
            Dim columnValuesArray() As Object = New Object() {Prüfdatum, _I_ABL, _R_PE, _I_ERS, Bemerkung, ID, Sichtprüfung_OK, Funktionsprüfung_OK, Prüfung_OK, Prüfer_ID, Prüfling_ID, Prüfnorm, _R_ISO, Prüfgerät_ID, _GW_I_ABL, _GW_R_ISO, _GW_R_PE, _GW_I_ERS, Prüfungsnummer, SK}
            rowPrüfungRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrüfungRow)
            Return rowPrüfungRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As PrüfungRow
            Return CType(Me.Rows.Find(New Object() {ID}),PrüfungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrüfungDataTable = CType(MyBase.Clone,PrüfungDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrüfungDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPrüfdatum = MyBase.Columns("Prüfdatum")
            Me._columnI_ABL = MyBase.Columns("I-ABL")
            Me._columnR_PE = MyBase.Columns("R-PE")
            Me._columnI_ERS = MyBase.Columns("I-ERS")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnID = MyBase.Columns("ID")
            Me.columnSichtprüfung_OK = MyBase.Columns("Sichtprüfung_OK")
            Me.columnFunktionsprüfung_OK = MyBase.Columns("Funktionsprüfung_OK")
            Me.columnPrüfung_OK = MyBase.Columns("Prüfung_OK")
            Me.columnPrüfer_ID = MyBase.Columns("Prüfer_ID")
            Me.columnPrüfling_ID = MyBase.Columns("Prüfling_ID")
            Me.columnPrüfnorm = MyBase.Columns("Prüfnorm")
            Me._columnR_ISO = MyBase.Columns("R-ISO")
            Me.columnPrüfgerät_ID = MyBase.Columns("Prüfgerät_ID")
            Me._columnGW_I_ABL = MyBase.Columns("GW_I-ABL")
            Me._columnGW_R_ISO = MyBase.Columns("GW_R-ISO")
            Me._columnGW_R_PE = MyBase.Columns("GW_R-PE")
            Me._columnGW_I_ERS = MyBase.Columns("GW_I-ERS")
            Me.columnPrüfungsnummer = MyBase.Columns("Prüfungsnummer")
            Me.columnSK = MyBase.Columns("SK")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPrüfdatum = New Global.System.Data.DataColumn("Prüfdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrüfdatum)
            Me._columnI_ABL = New Global.System.Data.DataColumn("I-ABL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnI_ABL.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnI_ABL")
            Me._columnI_ABL.ExtendedProperties.Add("Generator_UserColumnName", "I-ABL")
            MyBase.Columns.Add(Me._columnI_ABL)
            Me._columnR_PE = New Global.System.Data.DataColumn("R-PE", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnR_PE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnR_PE")
            Me._columnR_PE.ExtendedProperties.Add("Generator_UserColumnName", "R-PE")
            MyBase.Columns.Add(Me._columnR_PE)
            Me._columnI_ERS = New Global.System.Data.DataColumn("I-ERS", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnI_ERS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnI_ERS")
            Me._columnI_ERS.ExtendedProperties.Add("Generator_UserColumnName", "I-ERS")
            MyBase.Columns.Add(Me._columnI_ERS)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSichtprüfung_OK = New Global.System.Data.DataColumn("Sichtprüfung_OK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSichtprüfung_OK)
            Me.columnFunktionsprüfung_OK = New Global.System.Data.DataColumn("Funktionsprüfung_OK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunktionsprüfung_OK)
            Me.columnPrüfung_OK = New Global.System.Data.DataColumn("Prüfung_OK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrüfung_OK)
            Me.columnPrüfer_ID = New Global.System.Data.DataColumn("Prüfer_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrüfer_ID)
            Me.columnPrüfling_ID = New Global.System.Data.DataColumn("Prüfling_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrüfling_ID)
            Me.columnPrüfnorm = New Global.System.Data.DataColumn("Prüfnorm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrüfnorm)
            Me._columnR_ISO = New Global.System.Data.DataColumn("R-ISO", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnR_ISO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnR_ISO")
            Me._columnR_ISO.ExtendedProperties.Add("Generator_UserColumnName", "R-ISO")
            MyBase.Columns.Add(Me._columnR_ISO)
            Me.columnPrüfgerät_ID = New Global.System.Data.DataColumn("Prüfgerät_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrüfgerät_ID)
            Me._columnGW_I_ABL = New Global.System.Data.DataColumn("GW_I-ABL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGW_I_ABL.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGW_I_ABL")
            Me._columnGW_I_ABL.ExtendedProperties.Add("Generator_UserColumnName", "GW_I-ABL")
            MyBase.Columns.Add(Me._columnGW_I_ABL)
            Me._columnGW_R_ISO = New Global.System.Data.DataColumn("GW_R-ISO", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGW_R_ISO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGW_R_ISO")
            Me._columnGW_R_ISO.ExtendedProperties.Add("Generator_UserColumnName", "GW_R-ISO")
            MyBase.Columns.Add(Me._columnGW_R_ISO)
            Me._columnGW_R_PE = New Global.System.Data.DataColumn("GW_R-PE", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGW_R_PE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGW_R_PE")
            Me._columnGW_R_PE.ExtendedProperties.Add("Generator_UserColumnName", "GW_R-PE")
            MyBase.Columns.Add(Me._columnGW_R_PE)
            Me._columnGW_I_ERS = New Global.System.Data.DataColumn("GW_I-ERS", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGW_I_ERS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGW_I_ERS")
            Me._columnGW_I_ERS.ExtendedProperties.Add("Generator_UserColumnName", "GW_I-ERS")
            MyBase.Columns.Add(Me._columnGW_I_ERS)
            Me.columnPrüfungsnummer = New Global.System.Data.DataColumn("Prüfungsnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrüfungsnummer)
            Me.columnSK = New Global.System.Data.DataColumn("SK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSK)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnBemerkung.MaxLength = 2147483647
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnPrüfnorm.MaxLength = 2147483647
            Me.columnPrüfungsnummer.MaxLength = 2147483647
            Me.columnSK.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPrüfungRow() As PrüfungRow
            Return CType(Me.NewRow,PrüfungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrüfungRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrüfungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PrüfungRowChangedEvent) Is Nothing) Then
                RaiseEvent PrüfungRowChanged(Me, New PrüfungRowChangeEvent(CType(e.Row,PrüfungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PrüfungRowChangingEvent) Is Nothing) Then
                RaiseEvent PrüfungRowChanging(Me, New PrüfungRowChangeEvent(CType(e.Row,PrüfungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PrüfungRowDeletedEvent) Is Nothing) Then
                RaiseEvent PrüfungRowDeleted(Me, New PrüfungRowChangeEvent(CType(e.Row,PrüfungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PrüfungRowDeletingEvent) Is Nothing) Then
                RaiseEvent PrüfungRowDeleting(Me, New PrüfungRowChangeEvent(CType(e.Row,PrüfungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePrüfungRow(ByVal row As PrüfungRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As tvtdbDataSet = New tvtdbDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PrüfungDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PrüfgerätDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrüfgerätRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBezeichnung As Global.System.Data.DataColumn
        
        Private columnTyp As Global.System.Data.DataColumn
        
        Private _columnSW_Version As Global.System.Data.DataColumn
        
        Private columnKalibrierdatum As Global.System.Data.DataColumn
        
        Private columnSeriennummer As Global.System.Data.DataColumn
        
        Private columnBild As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Prüfgerät"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BezeichnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBezeichnung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _SW_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSW_Version
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KalibrierdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKalibrierdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeriennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeriennummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBild
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrüfgerätRow
            Get
                Return CType(Me.Rows(index),PrüfgerätRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PrüfgerätRowChanging As PrüfgerätRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PrüfgerätRowChanged As PrüfgerätRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PrüfgerätRowDeleting As PrüfgerätRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PrüfgerätRowDeleted As PrüfgerätRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPrüfgerätRow(ByVal row As PrüfgerätRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPrüfgerätRow(ByVal ID As Integer, ByVal Bezeichnung As String, ByVal Typ As String, ByVal _SW_Version As String, ByVal Kalibrierdatum As Date, ByVal Seriennummer As String, ByVal Bild() As Byte) As PrüfgerätRow
            Dim rowPrüfgerätRow As PrüfgerätRow = CType(Me.NewRow,PrüfgerätRow)
            Dim columnValuesArray() As Object = New Object() {ID, Bezeichnung, Typ, _SW_Version, Kalibrierdatum, Seriennummer, Bild}
            rowPrüfgerätRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrüfgerätRow)
            Return rowPrüfgerätRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As PrüfgerätRow
            Return CType(Me.Rows.Find(New Object() {ID}),PrüfgerätRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrüfgerätDataTable = CType(MyBase.Clone,PrüfgerätDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
