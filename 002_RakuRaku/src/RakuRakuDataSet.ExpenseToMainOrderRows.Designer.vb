Partial Public Class RakuRakuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ExpenseRow
        Inherits Global.System.Data.DataRow
        
        Private tableExpense As ExpenseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支出IDNull() As Boolean
            Return Me.IsNull(Me.tableExpense.支出IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支出IDNull()
            Me(Me.tableExpense.支出IDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableItem As ItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItem = CType(Me.Table,ItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 商品ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItem.商品IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Item' にある列 '商品ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableItem.商品IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 商品名() As String
            Get
                Try 
                    Return CType(Me(Me.tableItem.商品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Item' にある列 '商品名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableItem.商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property カテゴリ() As String
            Get
                Try 
                    Return CType(Me(Me.tableItem.カテゴリColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Item' にある列 'カテゴリ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableItem.カテゴリColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 価格() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItem.価格Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Item' にある列 '価格' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableItem.価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 販売時期() As String
            Get
                Try 
                    Return CType(Me(Me.tableItem.販売時期Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Item' にある列 '販売時期' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableItem.販売時期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品IDNull() As Boolean
            Return Me.IsNull(Me.tableItem.商品IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品IDNull()
            Me(Me.tableItem.商品IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名Null() As Boolean
            Return Me.IsNull(Me.tableItem.商品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名Null()
            Me(Me.tableItem.商品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsカテゴリNull() As Boolean
            Return Me.IsNull(Me.tableItem.カテゴリColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetカテゴリNull()
            Me(Me.tableItem.カテゴリColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is価格Null() As Boolean
            Return Me.IsNull(Me.tableItem.価格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set価格Null()
            Me(Me.tableItem.価格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販売時期Null() As Boolean
            Return Me.IsNull(Me.tableItem.販売時期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売時期Null()
            Me(Me.tableItem.販売時期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ItemCategoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableItemCategory As ItemCategoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItemCategory = CType(Me.Table,ItemCategoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property カテゴリ名() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemCategory.カテゴリ名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ItemCategory' にある列 'カテゴリ名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableItemCategory.カテゴリ名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカテゴリ名Null() As Boolean
            Return Me.IsNull(Me.tableItemCategory.カテゴリ名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカテゴリ名Null()
            Me(Me.tableItemCategory.カテゴリ名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MainOrderRow
        Inherits Global.System.Data.DataRow
        
        Private tableMainOrder As MainOrderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMainOrder = CType(Me.Table,MainOrderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 注文ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.注文IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '注文ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.注文IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日付() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.日付Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '日付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.日付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.送り主IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '送り主ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.送り主IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.送り主Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '送り主' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.送り主Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.送り主フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '送り主フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.送り主フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主連名() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.送り主連名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '送り主連名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.送り主連名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.送り主郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '送り主郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.送り主郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主住所1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.送り主住所1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '送り主住所1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.送り主住所1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主住所2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.送り主住所2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '送り主住所2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.送り主住所2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.送り主電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '送り主電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.送り主電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主Fax番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.送り主Fax番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '送り主Fax番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.送り主Fax番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.お届け先IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 'お届け先ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.お届け先IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.お届け先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 'お届け先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.お届け先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.お届け先フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 'お届け先フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.お届け先フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先連名() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.お届け先連名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 'お届け先連名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.お届け先連名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.お届け先郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 'お届け先郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.お届け先郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先住所1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.お届け先住所1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 'お届け先住所1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.お届け先住所1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先住所2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.お届け先住所2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 'お届け先住所2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.お届け先住所2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.お届け先電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 'お届け先電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.お届け先電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先Fax番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.お届け先Fax番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 'お届け先Fax番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.お届け先Fax番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 商品名() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.商品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '商品名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 商品カテゴリ() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.商品カテゴリColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '商品カテゴリ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.商品カテゴリColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数量() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.数量Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.小計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '小計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.小計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 消費税() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.消費税Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '消費税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.消費税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainOrder.合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MainOrder' にある列 '合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMainOrder.合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is注文IDNull() As Boolean
            Return Me.IsNull(Me.tableMainOrder.注文IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set注文IDNull()
            Me(Me.tableMainOrder.注文IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is日付Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set日付Null()
            Me(Me.tableMainOrder.日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主IDNull() As Boolean
            Return Me.IsNull(Me.tableMainOrder.送り主IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主IDNull()
            Me(Me.tableMainOrder.送り主IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.送り主Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主Null()
            Me(Me.tableMainOrder.送り主Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主フリガナNull() As Boolean
            Return Me.IsNull(Me.tableMainOrder.送り主フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主フリガナNull()
            Me(Me.tableMainOrder.送り主フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主連名Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.送り主連名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主連名Null()
            Me(Me.tableMainOrder.送り主連名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.送り主郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主郵便番号Null()
            Me(Me.tableMainOrder.送り主郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主住所1Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.送り主住所1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主住所1Null()
            Me(Me.tableMainOrder.送り主住所1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主住所2Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.送り主住所2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主住所2Null()
            Me(Me.tableMainOrder.送り主住所2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主電話番号Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.送り主電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主電話番号Null()
            Me(Me.tableMainOrder.送り主電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主Fax番号Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.送り主Fax番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主Fax番号Null()
            Me(Me.tableMainOrder.送り主Fax番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先IDNull() As Boolean
            Return Me.IsNull(Me.tableMainOrder.お届け先IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先IDNull()
            Me(Me.tableMainOrder.お届け先IDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
