Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class targetsDataTable
        Inherits Global.System.Data.TypedTableBase(Of targetsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtargetsRow( _
                    ByVal Shop As String,  _
                    ByVal PSSDs As String,  _
                    ByVal _CNTL_NR As String,  _
                    ByVal FSC As String,  _
                    ByVal NIIN As String,  _
                    ByVal MMAC As String,  _
                    ByVal Noun As String,  _
                    ByVal BO_Tot As Double,  _
                    ByVal G019C As Double,  _
                    ByVal QDR As Double,  _
                    ByVal _BO_5_QDR As Double,  _
                    ByVal EXP_Goal As Double,  _
                    ByVal Target As Double,  _
                    ByVal SSMA_TimeStamp() As Byte) As targetsRow
            Dim rowtargetsRow As targetsRow = CType(Me.NewRow,targetsRow)
            Dim columnValuesArray() As Object = New Object() {Shop, PSSDs, _CNTL_NR, FSC, NIIN, MMAC, Noun, BO_Tot, G019C, QDR, _BO_5_QDR, EXP_Goal, Target, SSMA_TimeStamp}
            rowtargetsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtargetsRow)
            Return rowtargetsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As targetsDataTable = CType(MyBase.Clone,targetsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New targetsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnShop = MyBase.Columns("Shop")
            Me.columnPSSDs = MyBase.Columns("PSSDs")
            Me._columnCNTL_NR = MyBase.Columns("CNTL-NR")
            Me.columnFSC = MyBase.Columns("FSC")
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnMMAC = MyBase.Columns("MMAC")
            Me.columnNoun = MyBase.Columns("Noun")
            Me.columnBO_Tot = MyBase.Columns("BO_Tot")
            Me.columnG019C = MyBase.Columns("G019C")
            Me.columnQDR = MyBase.Columns("QDR")
            Me._columnBO_5_QDR = MyBase.Columns("BO/5+QDR")
            Me.columnEXP_Goal = MyBase.Columns("EXP_Goal")
            Me.columnTarget = MyBase.Columns("Target")
            Me.columnSSMA_TimeStamp = MyBase.Columns("SSMA_TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnShop = New Global.System.Data.DataColumn("Shop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShop)
            Me.columnPSSDs = New Global.System.Data.DataColumn("PSSDs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSSDs)
            Me._columnCNTL_NR = New Global.System.Data.DataColumn("CNTL-NR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCNTL_NR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCNTL_NR")
            Me._columnCNTL_NR.ExtendedProperties.Add("Generator_UserColumnName", "CNTL-NR")
            MyBase.Columns.Add(Me._columnCNTL_NR)
            Me.columnFSC = New Global.System.Data.DataColumn("FSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSC)
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnMMAC = New Global.System.Data.DataColumn("MMAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMAC)
            Me.columnNoun = New Global.System.Data.DataColumn("Noun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoun)
            Me.columnBO_Tot = New Global.System.Data.DataColumn("BO_Tot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBO_Tot)
            Me.columnG019C = New Global.System.Data.DataColumn("G019C", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG019C)
            Me.columnQDR = New Global.System.Data.DataColumn("QDR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQDR)
            Me._columnBO_5_QDR = New Global.System.Data.DataColumn("BO/5+QDR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBO_5_QDR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBO_5_QDR")
            Me._columnBO_5_QDR.ExtendedProperties.Add("Generator_UserColumnName", "BO/5+QDR")
            MyBase.Columns.Add(Me._columnBO_5_QDR)
            Me.columnEXP_Goal = New Global.System.Data.DataColumn("EXP_Goal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_Goal)
            Me.columnTarget = New Global.System.Data.DataColumn("Target", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarget)
            Me.columnSSMA_TimeStamp = New Global.System.Data.DataColumn("SSMA_TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMA_TimeStamp)
            Me.columnShop.MaxLength = 255
            Me.columnPSSDs.MaxLength = 255
            Me._columnCNTL_NR.MaxLength = 255
            Me.columnFSC.MaxLength = 255
            Me.columnNIIN.MaxLength = 255
            Me.columnMMAC.MaxLength = 255
            Me.columnNoun.MaxLength = 255
            Me.columnSSMA_TimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtargetsRow() As targetsRow
            Return CType(Me.NewRow,targetsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New targetsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(targetsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent targetsRowChanged(Me, New targetsRowChangeEvent(CType(e.Row,targetsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent targetsRowChanging(Me, New targetsRowChangeEvent(CType(e.Row,targetsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent targetsRowDeleted(Me, New targetsRowChangeEvent(CType(e.Row,targetsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent targetsRowDeleting(Me, New targetsRowChangeEvent(CType(e.Row,targetsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetargetsRow(ByVal row As targetsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MAN_DREPDataSet = New MAN_DREPDataSet()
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
            attribute2.FixedValue = "targetsDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class temp_table_subs_in_2_column_formatDataTable
        Inherits Global.System.Data.TypedTableBase(Of temp_table_subs_in_2_column_formatRow)
        
        Private columnMstr_NIIN As Global.System.Data.DataColumn
        
        Private columnActl_NIIN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "temp table subs in 2 column format"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mstr_NIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMstr_NIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Actl_NIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActl_NIIN
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As temp_table_subs_in_2_column_formatRow
            Get
                Return CType(Me.Rows(index),temp_table_subs_in_2_column_formatRow)
            End Get
        End Property
        
        Public Event temp_table_subs_in_2_column_formatRowChanging As temp_table_subs_in_2_column_formatRowChangeEventHandler
        
        Public Event temp_table_subs_in_2_column_formatRowChanged As temp_table_subs_in_2_column_formatRowChangeEventHandler
        
        Public Event temp_table_subs_in_2_column_formatRowDeleting As temp_table_subs_in_2_column_formatRowChangeEventHandler
        
        Public Event temp_table_subs_in_2_column_formatRowDeleted As temp_table_subs_in_2_column_formatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtemp_table_subs_in_2_column_formatRow(ByVal row As temp_table_subs_in_2_column_formatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtemp_table_subs_in_2_column_formatRow(ByVal Mstr_NIIN As String, ByVal Actl_NIIN As String) As temp_table_subs_in_2_column_formatRow
            Dim rowtemp_table_subs_in_2_column_formatRow As temp_table_subs_in_2_column_formatRow = CType(Me.NewRow,temp_table_subs_in_2_column_formatRow)
            Dim columnValuesArray() As Object = New Object() {Mstr_NIIN, Actl_NIIN}
            rowtemp_table_subs_in_2_column_formatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtemp_table_subs_in_2_column_formatRow)
            Return rowtemp_table_subs_in_2_column_formatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As temp_table_subs_in_2_column_formatDataTable = CType(MyBase.Clone,temp_table_subs_in_2_column_formatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New temp_table_subs_in_2_column_formatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMstr_NIIN = MyBase.Columns("Mstr_NIIN")
            Me.columnActl_NIIN = MyBase.Columns("Actl_NIIN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMstr_NIIN = New Global.System.Data.DataColumn("Mstr_NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMstr_NIIN)
            Me.columnActl_NIIN = New Global.System.Data.DataColumn("Actl_NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActl_NIIN)
            Me.columnMstr_NIIN.MaxLength = 9
            Me.columnActl_NIIN.MaxLength = 9
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtemp_table_subs_in_2_column_formatRow() As temp_table_subs_in_2_column_formatRow
            Return CType(Me.NewRow,temp_table_subs_in_2_column_formatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New temp_table_subs_in_2_column_formatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(temp_table_subs_in_2_column_formatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent temp_table_subs_in_2_column_formatRowChanged(Me, New temp_table_subs_in_2_column_formatRowChangeEvent(CType(e.Row,temp_table_subs_in_2_column_formatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent temp_table_subs_in_2_column_formatRowChanging(Me, New temp_table_subs_in_2_column_formatRowChangeEvent(CType(e.Row,temp_table_subs_in_2_column_formatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent temp_table_subs_in_2_column_formatRowDeleted(Me, New temp_table_subs_in_2_column_formatRowChangeEvent(CType(e.Row,temp_table_subs_in_2_column_formatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent temp_table_subs_in_2_column_formatRowDeleting(Me, New temp_table_subs_in_2_column_formatRowChangeEvent(CType(e.Row,temp_table_subs_in_2_column_formatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetemp_table_subs_in_2_column_formatRow(ByVal row As temp_table_subs_in_2_column_formatRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MAN_DREPDataSet = New MAN_DREPDataSet()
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
            attribute2.FixedValue = "temp_table_subs_in_2_column_formatDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class versionDataTable
        Inherits Global.System.Data.TypedTableBase(Of versionRow)
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "version"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event versionRowChanging As versionRowChangeEventHandler
        
        Public Event versionRowChanged As versionRowChangeEventHandler
        
        Public Event versionRowDeleting As versionRowChangeEventHandler
        
        Public Event versionRowDeleted As versionRowChangeEventHandler
        
    End Class
    
End Class
