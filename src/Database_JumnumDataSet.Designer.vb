Partial Public Class Database_JumnumDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tb_User_AccountDataTable
        Inherits Global.System.Data.TypedTableBase(Of tb_User_AccountRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tb_User_AccountDataTable = CType(MyBase.Clone,tb_User_AccountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tb_User_AccountDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDate_Uac = MyBase.Columns("Date_Uac")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnShop_ID = MyBase.Columns("Shop_ID")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnChk_1 = MyBase.Columns("Chk_1")
            Me.columnChk_2 = MyBase.Columns("Chk_2")
            Me.columnChk_3 = MyBase.Columns("Chk_3")
            Me.columnChk_4 = MyBase.Columns("Chk_4")
            Me.columnChk_5 = MyBase.Columns("Chk_5")
            Me.columnChk_6 = MyBase.Columns("Chk_6")
            Me.columnChk_7 = MyBase.Columns("Chk_7")
            Me.columnChk_8 = MyBase.Columns("Chk_8")
            Me.columnChk_9 = MyBase.Columns("Chk_9")
            Me.columnChk_10 = MyBase.Columns("Chk_10")
            Me.columnChk_11 = MyBase.Columns("Chk_11")
            Me.columnChk_12 = MyBase.Columns("Chk_12")
            Me.columnChk_13 = MyBase.Columns("Chk_13")
            Me.columnChk_14 = MyBase.Columns("Chk_14")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDate_Uac = New Global.System.Data.DataColumn("Date_Uac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Uac)
            Me.columnUsername = New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnShop_ID = New Global.System.Data.DataColumn("Shop_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShop_ID)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnChk_1 = New Global.System.Data.DataColumn("Chk_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_1)
            Me.columnChk_2 = New Global.System.Data.DataColumn("Chk_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_2)
            Me.columnChk_3 = New Global.System.Data.DataColumn("Chk_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_3)
            Me.columnChk_4 = New Global.System.Data.DataColumn("Chk_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_4)
            Me.columnChk_5 = New Global.System.Data.DataColumn("Chk_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_5)
            Me.columnChk_6 = New Global.System.Data.DataColumn("Chk_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_6)
            Me.columnChk_7 = New Global.System.Data.DataColumn("Chk_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_7)
            Me.columnChk_8 = New Global.System.Data.DataColumn("Chk_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_8)
            Me.columnChk_9 = New Global.System.Data.DataColumn("Chk_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_9)
            Me.columnChk_10 = New Global.System.Data.DataColumn("Chk_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_10)
            Me.columnChk_11 = New Global.System.Data.DataColumn("Chk_11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_11)
            Me.columnChk_12 = New Global.System.Data.DataColumn("Chk_12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_12)
            Me.columnChk_13 = New Global.System.Data.DataColumn("Chk_13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_13)
            Me.columnChk_14 = New Global.System.Data.DataColumn("Chk_14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChk_14)
            Me.columnDate_Uac.MaxLength = 50
            Me.columnUsername.MaxLength = 50
            Me.columnPassword.MaxLength = 50
            Me.columnShop_ID.MaxLength = 50
            Me.columnFirstName.MaxLength = 50
            Me.columnLastName.MaxLength = 50
            Me.columnRemark.MaxLength = 50
            Me.columnChk_1.MaxLength = 50
            Me.columnChk_2.MaxLength = 50
            Me.columnChk_3.MaxLength = 50
            Me.columnChk_4.MaxLength = 50
            Me.columnChk_5.MaxLength = 50
            Me.columnChk_6.MaxLength = 50
            Me.columnChk_7.MaxLength = 50
            Me.columnChk_8.MaxLength = 50
            Me.columnChk_9.MaxLength = 50
            Me.columnChk_10.MaxLength = 50
            Me.columnChk_11.MaxLength = 50
            Me.columnChk_12.MaxLength = 50
            Me.columnChk_13.MaxLength = 50
            Me.columnChk_14.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newtb_User_AccountRow() As tb_User_AccountRow
            Return CType(Me.NewRow,tb_User_AccountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tb_User_AccountRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tb_User_AccountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tb_User_AccountRowChanged(Me, New tb_User_AccountRowChangeEvent(CType(e.Row,tb_User_AccountRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tb_User_AccountRowChanging(Me, New tb_User_AccountRowChangeEvent(CType(e.Row,tb_User_AccountRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tb_User_AccountRowDeleted(Me, New tb_User_AccountRowChangeEvent(CType(e.Row,tb_User_AccountRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tb_User_AccountRowDeleting(Me, New tb_User_AccountRowChangeEvent(CType(e.Row,tb_User_AccountRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removetb_User_AccountRow(ByVal row As tb_User_AccountRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Database_JumnumDataSet = New Database_JumnumDataSet()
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
            attribute2.FixedValue = "tb_User_AccountDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tb_CustomerRow
        Inherits Global.System.Data.DataRow
        
        Private tabletb_Customer As tb_CustomerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletb_Customer = CType(Me.Table,tb_CustomerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LineID() As Integer
            Get
                Return CType(Me(Me.tabletb_Customer.LineIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletb_Customer.LineIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Date' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Grp_Cus_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Grp_Cus_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grp_Cus_Name' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Grp_Cus_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_ID' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Name_Last() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_Name_LastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Name_Last' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_Name_LastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Address' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Address2' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Phone' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Email' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Tax_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_Tax_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Tax_ID' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_Tax_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Point() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_PointColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Point' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_PointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Point_Value() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_Point_ValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Point_Value' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_Point_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Credit() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_CreditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Credit' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_CreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Credit_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_Credit_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Credit_Date' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_Credit_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Mouney() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_MouneyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Mouney' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_MouneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Open_Post() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_Open_PostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Open_Post' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_Open_PostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Token_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_Token_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Token_ID' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_Token_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Messages() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_MessagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Messages' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_MessagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Print_Post() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_Print_PostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Print_Post' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_Print_PostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cus_Pic() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb_Customer.Cus_PicColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus_Pic' in table 'tb_Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_Customer.Cus_PicColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
