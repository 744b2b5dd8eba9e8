Option Strict Off
Option Explicit On

Partial Public Class RakuRakuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemCategoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of ItemCategoryRow)
        
        Private columnカテゴリ名 As Global.System.Data.DataColumn
        
        Public Event ItemCategoryRowChanging As ItemCategoryRowChangeEventHandler
        
        Public Event ItemCategoryRowChanged As ItemCategoryRowChangeEventHandler
        
        Public Event ItemCategoryRowDeleting As ItemCategoryRowChangeEventHandler
        
        Public Event ItemCategoryRowDeleted As ItemCategoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property カテゴリ名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカテゴリ名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ItemCategoryRow
            Get
                Return CType(Me.Rows(index),ItemCategoryRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddItemCategoryRow(ByVal row As ItemCategoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddItemCategoryRow(ByVal カテゴリ名 As String) As ItemCategoryRow
            Dim rowItemCategoryRow As ItemCategoryRow = CType(Me.NewRow,ItemCategoryRow)
            Dim columnValuesArray() As Object = New Object() {カテゴリ名}
            rowItemCategoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemCategoryRow)
            Return rowItemCategoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemCategoryDataTable = CType(MyBase.Clone,ItemCategoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemCategoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnカテゴリ名 = MyBase.Columns("カテゴリ名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnカテゴリ名 = New Global.System.Data.DataColumn("カテゴリ名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカテゴリ名)
            Me.columnカテゴリ名.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewItemCategoryRow() As ItemCategoryRow
            Return CType(Me.NewRow,ItemCategoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemCategoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemCategoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ItemCategoryRowChanged(Me, New ItemCategoryRowChangeEvent(CType(e.Row,ItemCategoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ItemCategoryRowChanging(Me, New ItemCategoryRowChangeEvent(CType(e.Row,ItemCategoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ItemCategoryRowDeleted(Me, New ItemCategoryRowChangeEvent(CType(e.Row,ItemCategoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ItemCategoryRowDeleting(Me, New ItemCategoryRowChangeEvent(CType(e.Row,ItemCategoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveItemCategoryRow(ByVal row As ItemCategoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RakuRakuDataSet = New RakuRakuDataSet()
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
            attribute2.FixedValue = "ItemCategoryDataTable"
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
    Partial Public Class MainOrderDataTable
        Inherits Global.System.Data.TypedTableBase(Of MainOrderRow)
        
        Private column注文ID As Global.System.Data.DataColumn
        
        Private column日付 As Global.System.Data.DataColumn
        
        Private column送り主ID As Global.System.Data.DataColumn
        
        Private column送り主 As Global.System.Data.DataColumn
        
        Private column送り主フリガナ As Global.System.Data.DataColumn
        
        Private column送り主連名 As Global.System.Data.DataColumn
        
        Private column送り主郵便番号 As Global.System.Data.DataColumn
        
        Private column送り主住所1 As Global.System.Data.DataColumn
        
        Private column送り主住所2 As Global.System.Data.DataColumn
        
        Private column送り主電話番号 As Global.System.Data.DataColumn
        
        Private column送り主Fax番号 As Global.System.Data.DataColumn
        
        Private columnお届け先ID As Global.System.Data.DataColumn
        
        Private columnお届け先 As Global.System.Data.DataColumn
        
        Private columnお届け先フリガナ As Global.System.Data.DataColumn
        
        Private columnお届け先連名 As Global.System.Data.DataColumn
        
        Private columnお届け先郵便番号 As Global.System.Data.DataColumn
        
        Private columnお届け先住所1 As Global.System.Data.DataColumn
        
        Private columnお届け先住所2 As Global.System.Data.DataColumn
        
        Private columnお届け先電話番号 As Global.System.Data.DataColumn
        
        Private columnお届け先Fax番号 As Global.System.Data.DataColumn
        
        Private column商品名 As Global.System.Data.DataColumn
        
        Private column商品カテゴリ As Global.System.Data.DataColumn
        
        Private column数量 As Global.System.Data.DataColumn
        
        Private column小計 As Global.System.Data.DataColumn
        
        Private column消費税 As Global.System.Data.DataColumn
        
        Private column合計 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MainOrder"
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
        Public ReadOnly Property 注文IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column注文ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 日付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日付
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送り主IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送り主ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送り主Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送り主
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送り主フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送り主フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送り主連名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送り主連名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送り主郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送り主郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送り主住所1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送り主住所1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送り主住所2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送り主住所2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送り主電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送り主電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送り主Fax番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送り主Fax番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お届け先IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnお届け先ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お届け先Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお届け先
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お届け先フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnお届け先フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お届け先連名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお届け先連名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お届け先郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお届け先郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お届け先住所1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお届け先住所1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お届け先住所2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお届け先住所2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お届け先電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお届け先電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お届け先Fax番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお届け先Fax番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 商品カテゴリColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品カテゴリ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 小計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 消費税Column() As Global.System.Data.DataColumn
            Get
                Return Me.column消費税
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MainOrderRow
            Get
                Return CType(Me.Rows(index),MainOrderRow)
            End Get
        End Property
        
        Public Event MainOrderRowChanging As MainOrderRowChangeEventHandler
        
        Public Event MainOrderRowChanged As MainOrderRowChangeEventHandler
        
        Public Event MainOrderRowDeleting As MainOrderRowChangeEventHandler
        
        Public Event MainOrderRowDeleted As MainOrderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMainOrderRow(ByVal row As MainOrderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMainOrderRow( _
                    ByVal 注文ID As Integer,  _
                    ByVal 日付 As Date,  _
                    ByVal 送り主ID As Integer,  _
                    ByVal 送り主 As String,  _
                    ByVal 送り主フリガナ As String,  _
                    ByVal 送り主連名 As String,  _
                    ByVal 送り主郵便番号 As String,  _
                    ByVal 送り主住所1 As String,  _
                    ByVal 送り主住所2 As String,  _
                    ByVal 送り主電話番号 As String,  _
                    ByVal 送り主Fax番号 As String,  _
                    ByVal お届け先ID As Integer,  _
                    ByVal お届け先 As String,  _
                    ByVal お届け先フリガナ As String,  _
                    ByVal お届け先連名 As String,  _
                    ByVal お届け先郵便番号 As String,  _
                    ByVal お届け先住所1 As String,  _
                    ByVal お届け先住所2 As String,  _
                    ByVal お届け先電話番号 As String,  _
                    ByVal お届け先Fax番号 As String,  _
                    ByVal 商品名 As String,  _
                    ByVal 商品カテゴリ As String,  _
                    ByVal 数量 As String,  _
                    ByVal 小計 As Decimal,  _
                    ByVal 消費税 As Decimal,  _
                    ByVal 合計 As Decimal) As MainOrderRow
            Dim rowMainOrderRow As MainOrderRow = CType(Me.NewRow,MainOrderRow)
            Dim columnValuesArray() As Object = New Object() {注文ID, 日付, 送り主ID, 送り主, 送り主フリガナ, 送り主連名, 送り主郵便番号, 送り主住所1, 送り主住所2, 送り主電話番号, 送り主Fax番号, お届け先ID, お届け先, お届け先フリガナ, お届け先連名, お届け先郵便番号, お届け先住所1, お届け先住所2, お届け先電話番号, お届け先Fax番号, 商品名, 商品カテゴリ, 数量, 小計, 消費税, 合計}
            rowMainOrderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMainOrderRow)
            Return rowMainOrderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MainOrderDataTable = CType(MyBase.Clone,MainOrderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MainOrderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column注文ID = MyBase.Columns("注文ID")
            Me.column日付 = MyBase.Columns("日付")
            Me.column送り主ID = MyBase.Columns("送り主ID")
            Me.column送り主 = MyBase.Columns("送り主")
            Me.column送り主フリガナ = MyBase.Columns("送り主フリガナ")
            Me.column送り主連名 = MyBase.Columns("送り主連名")
            Me.column送り主郵便番号 = MyBase.Columns("送り主郵便番号")
            Me.column送り主住所1 = MyBase.Columns("送り主住所1")
            Me.column送り主住所2 = MyBase.Columns("送り主住所2")
            Me.column送り主電話番号 = MyBase.Columns("送り主電話番号")
            Me.column送り主Fax番号 = MyBase.Columns("送り主Fax番号")
            Me.columnお届け先ID = MyBase.Columns("お届け先ID")
            Me.columnお届け先 = MyBase.Columns("お届け先")
            Me.columnお届け先フリガナ = MyBase.Columns("お届け先フリガナ")
            Me.columnお届け先連名 = MyBase.Columns("お届け先連名")
            Me.columnお届け先郵便番号 = MyBase.Columns("お届け先郵便番号")
            Me.columnお届け先住所1 = MyBase.Columns("お届け先住所1")
            Me.columnお届け先住所2 = MyBase.Columns("お届け先住所2")
            Me.columnお届け先電話番号 = MyBase.Columns("お届け先電話番号")
            Me.columnお届け先Fax番号 = MyBase.Columns("お届け先Fax番号")
            Me.column商品名 = MyBase.Columns("商品名")
            Me.column商品カテゴリ = MyBase.Columns("商品カテゴリ")
            Me.column数量 = MyBase.Columns("数量")
            Me.column小計 = MyBase.Columns("小計")
            Me.column消費税 = MyBase.Columns("消費税")
            Me.column合計 = MyBase.Columns("合計")
        End Sub
        
    End Class
    
End Class
