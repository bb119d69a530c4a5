' Defines typed DataTable classes nested in the Database_SmartphoneDataSet DataSet:
' TB_Bil_TranferDataTable builds twelve columns in InitClass, keeps a field for each, and InitVars
' rebinds those fields by name after cloning. Rows are made through NewRow and the row builder,
' filled positionally by AddTB_Bil_TranferRow, and each base row event is passed on as a typed
' event after the untyped one. GetTypedTableSchema describes the table for XML serialization and
' adds the dataset schema to the caller's schema set unless a byte comparison finds a match there.
' TB_Bil_Tranfer_SubDataTable follows the same pattern with five columns, typed column properties
' and an indexer.
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Partial Public Class Database_SmartphoneDataSet
    Inherits DataSet

    Partial Public Class TB_Bil_TranferDataTable
        Inherits TypedTableBase(Of TB_Bil_TranferRow)

        ''' <summary>
        ''' Each column field is the cached DataColumn that typed code reads; InitClass fills them
        ''' on a new table and InitVars refills them on a clone, so they are Nothing until one of
        ''' those runs.
        ''' </summary>
        Private columnRowsID As DataColumn

        Private columnBil_Shop_ID1 As DataColumn

        Private columnBil_Shop_ID2 As DataColumn

        Private columnBil_DateTime As DataColumn

        Private columnBil_Date As DataColumn

        Private columnBil_ID As DataColumn

        Private columnBil_EM1 As DataColumn

        Private columnBil_EM2 As DataColumn

        Private columnBil_EM3 As DataColumn

        Private columnBil_Remark As DataColumn

        Private columnBil_Status As DataColumn

        Private columnBil_T_Qty As DataColumn

        ''' <summary>
        ''' Typed versions of the base delete events, raised from OnRowDeleting and OnRowDeleted
        ''' below with the row cast to TB_Bil_TranferRow.
        ''' </summary>
        Public Event TB_Bil_TranferRowDeleting As TB_Bil_TranferRowChangeEventHandler
        Public Event TB_Bil_TranferRowDeleted As TB_Bil_TranferRowChangeEventHandler
        ''' <summary>
        ''' The row should come from NewTB_Bil_TranferRow on this table; DataRowCollection.Add
        ''' throws ArgumentException for a row that already belongs to a table.
        ''' </summary>
        Public Overloads Sub AddTB_Bil_TranferRow(ByVal row As TB_Bil_TranferRow)
            Me.Rows.Add(row)
        End Sub
        Public Overloads Function AddTB_Bil_TranferRow(ByVal RowsID As Integer, ByVal Bil_Shop_ID1 As String, ByVal Bil_Shop_ID2 As String, ByVal Bil_DateTime As Date, ByVal Bil_Date As Date, ByVal Bil_ID As String,
                                                       ByVal Bil_EM1 As String, ByVal Bil_EM2 As String, ByVal Bil_EM3 As String, ByVal Bil_Remark As String, ByVal Bil_Status As String, ByVal Bil_T_Qty As Double) As TB_Bil_TranferRow
            Dim rowTB_Bil_TranferRow As TB_Bil_TranferRow = CType(Me.NewRow, TB_Bil_TranferRow)
            ' ItemArray assigns by position, so this array must stay in the column order of
            ' InitClass: RowsID at ordinal 0 through Bil_T_Qty at ordinal 11; a string longer than
            ' its column's MaxLength makes the assignment throw ArgumentException.
            Dim columnValuesArray() As Object = New Object() {RowsID, Bil_Shop_ID1, Bil_Shop_ID2, Bil_DateTime, Bil_Date, Bil_ID, Bil_EM1, Bil_EM2, Bil_EM3, Bil_Remark, Bil_Status, Bil_T_Qty}
            rowTB_Bil_TranferRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTB_Bil_TranferRow)
            Return rowTB_Bil_TranferRow
        End Function
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone makes the copy through CreateInstance and copies the schema, but the
            ' copy's column fields are still Nothing, so InitVars must rebind them or the typed
            ' accessors would return Nothing.
            Dim cln As TB_Bil_TranferDataTable = CType(MyBase.Clone, TB_Bil_TranferDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New TB_Bil_TranferDataTable()
        End Function
        Friend Sub InitVars()
            ' A name lookup in DataColumnCollection returns Nothing for a missing column, so a
            ' renamed column leaves its field Nothing instead of failing here.
            Me.columnRowsID = MyBase.Columns("RowsID")
            Me.columnBil_Shop_ID1 = MyBase.Columns("Bil_Shop_ID1")
            Me.columnBil_Shop_ID2 = MyBase.Columns("Bil_Shop_ID2")
            Me.columnBil_DateTime = MyBase.Columns("Bil_DateTime")
            Me.columnBil_Date = MyBase.Columns("Bil_Date")
            Me.columnBil_ID = MyBase.Columns("Bil_ID")
            Me.columnBil_EM1 = MyBase.Columns("Bil_EM1")
            Me.columnBil_EM2 = MyBase.Columns("Bil_EM2")
            Me.columnBil_EM3 = MyBase.Columns("Bil_EM3")
            Me.columnBil_Remark = MyBase.Columns("Bil_Remark")
            Me.columnBil_Status = MyBase.Columns("Bil_Status")
            Me.columnBil_T_Qty = MyBase.Columns("Bil_T_Qty")
        End Sub
        Private Sub InitClass()
            ' Columns are added in a fixed order that sets their ordinals; MappingType.Element
            ' writes each value as a child element in XML.
            Me.columnRowsID = New DataColumn("RowsID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRowsID)
            Me.columnBil_Shop_ID1 = New DataColumn("Bil_Shop_ID1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_Shop_ID1)
            Me.columnBil_Shop_ID2 = New DataColumn("Bil_Shop_ID2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_Shop_ID2)
            Me.columnBil_DateTime = New DataColumn("Bil_DateTime", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_DateTime)
            Me.columnBil_Date = New DataColumn("Bil_Date", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_Date)
            Me.columnBil_ID = New DataColumn("Bil_ID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_ID)
            Me.columnBil_EM1 = New DataColumn("Bil_EM1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_EM1)
            Me.columnBil_EM2 = New DataColumn("Bil_EM2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_EM2)
            Me.columnBil_EM3 = New DataColumn("Bil_EM3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_EM3)
            Me.columnBil_Remark = New DataColumn("Bil_Remark", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_Remark)
            Me.columnBil_Status = New DataColumn("Bil_Status", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_Status)
            Me.columnBil_T_Qty = New DataColumn("Bil_T_Qty", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBil_T_Qty)
            ' MaxLength only limits string columns: 50 characters for the ID, EM and status
            ' columns, 100 for Bil_Remark.
            Me.columnBil_Shop_ID1.MaxLength = 50
            Me.columnBil_Shop_ID2.MaxLength = 50
            Me.columnBil_ID.MaxLength = 50
            Me.columnBil_EM1.MaxLength = 50
            Me.columnBil_EM2.MaxLength = 50
            Me.columnBil_EM3.MaxLength = 50
            Me.columnBil_Remark.MaxLength = 100
            Me.columnBil_Status.MaxLength = 50
        End Sub
        Public Function NewTB_Bil_TranferRow() As TB_Bil_TranferRow
            ' The new row is detached: it takes the column defaults and joins the table only when
            ' passed to AddTB_Bil_TranferRow.
            Return CType(Me.NewRow, TB_Bil_TranferRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base table calls this for every new row, so each row in the table is a
            ' TB_Bil_TranferRow and the casts in this class and in the event overrides hold.
            Return New TB_Bil_TranferRow(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TB_Bil_TranferRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged first; if one of its handlers throws,
            ' the typed event is not raised.
            MyBase.OnRowChanged(e)
            RaiseEvent TB_Bil_TranferRowChanged(Me, New TB_Bil_TranferRowChangeEvent(CType(e.Row, TB_Bil_TranferRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so handlers see the proposed state of
            ' the row.
            MyBase.OnRowChanging(e)
            RaiseEvent TB_Bil_TranferRowChanging(Me, New TB_Bil_TranferRowChangeEvent(CType(e.Row, TB_Bil_TranferRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time Deleted fires, the row state is Deleted and reading its current values
            ' throws DeletedRowInaccessibleException; handlers must read DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            RaiseEvent TB_Bil_TranferRowDeleted(Me, New TB_Bil_TranferRowChangeEvent(CType(e.Row, TB_Bil_TranferRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TB_Bil_TranferRowDeleting(Me, New TB_Bil_TranferRowChangeEvent(CType(e.Row, TB_Bil_TranferRow), e.Action))
        End Sub
        ''' <summary>
        ''' Rows.Remove takes the row out at once, so no Deleted row is left for a later update to
        ''' send to the database, unlike row.Delete.
        ''' </summary>
        Public Sub RemoveTB_Bil_TranferRow(ByVal row As TB_Bil_TranferRow)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Returns a complex type for this table: any number of XSD-namespace elements followed by
        ''' one diffgram element, with fixed namespace and tableTypeName attributes. As a side
        ''' effect it may add the dataset schema to xs.
        ''' </summary>
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' The new dataset is only used to read its Namespace and its serializable schema.
            Dim ds As Database_SmartphoneDataSet = New Database_SmartphoneDataSet()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded MaxOccurs in the schema object model.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TB_Bil_TranferDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Only schemas with the same target namespace are compared: the dataset schema is
            ' written to s1 once and each existing schema is written to s2 in turn.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        ' s2 is truncated so each candidate is written into an empty stream and
                        ' compared from its start.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for schemas that differ in
                        ' size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' The loop stops at the first unequal pair of bytes or when s1 reaches
                            ' its end; reaching the end is taken as a match.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A matching schema is already in xs, so the type is returned
                                ' without adding dsSchema again.
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace or the comparison found no
            ' match.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class TB_Bil_Tranfer_SubDataTable
        Inherits TypedTableBase(Of TB_Bil_Tranfer_SubRow)

        ''' <summary>
        ''' Column fields read by the BilS_...Column properties below; the deserialization
        ''' constructor sets them through InitVars.
        ''' </summary>
        Private columnBilS_Shop_ID1 As DataColumn

        Private columnBilS_ID As DataColumn

        Private columnBilS_Prd_ID As DataColumn

        Private columnBilS_SN As DataColumn

        Private columnBilS_Qty As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TB_Bil_Tranfer_Sub"
            ' BeginInit and EndInit wrap InitClass so the column setup is applied as one
            ' initialization step.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the table overrides its
            ' dataset; otherwise they follow whichever dataset this table joins. Locales are
            ' compared by culture name.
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

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the stream; InitVars then binds the
            ' column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property BilS_Shop_ID1Column() As DataColumn
            Get
                Return Me.columnBilS_Shop_ID1
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property BilS_IDColumn() As DataColumn
            Get
                Return Me.columnBilS_ID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property BilS_Prd_IDColumn() As DataColumn
            Get
                Return Me.columnBilS_Prd_ID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property BilS_SNColumn() As DataColumn
            Get
                Return Me.columnBilS_SN
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property BilS_QtyColumn() As DataColumn
            Get
                Return Me.columnBilS_Qty
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows in the Deleted state, since those stay in the
                ' collection until AcceptChanges; Browsable(False) hides this property from
                ' designers.
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TB_Bil_Tranfer_SubRow
            Get
                ' An index outside the row range throws IndexOutOfRangeException; as the Default
                ' property it lets callers write table(i).
                Return CType(Me.Rows(index), TB_Bil_Tranfer_SubRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the DataTable row events; subscribers get a TB_Bil_Tranfer_SubRow
        ''' instead of a plain DataRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event TB_Bil_Tranfer_SubRowChanging As TB_Bil_Tranfer_SubRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event TB_Bil_Tranfer_SubRowChanged As TB_Bil_Tranfer_SubRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event TB_Bil_Tranfer_SubRowDeleting As TB_Bil_Tranfer_SubRowChangeEventHandler

    End Class

End Class
