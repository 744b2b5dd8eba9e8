Option Strict Off
Option Explicit On

Partial Public Class RakuRakuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SenderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先フリガナNull()
            Me(Me.tableSender.お届け先フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先連名Null() As Boolean
            Return Me.IsNull(Me.tableSender.お届け先連名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先連名Null()
            Me(Me.tableSender.お届け先連名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableSender.お届け先郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先郵便番号Null()
            Me(Me.tableSender.お届け先郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先住所1Null() As Boolean
            Return Me.IsNull(Me.tableSender.お届け先住所1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先住所1Null()
            Me(Me.tableSender.お届け先住所1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先住所2Null() As Boolean
            Return Me.IsNull(Me.tableSender.お届け先住所2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先住所2Null()
            Me(Me.tableSender.お届け先住所2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先電話番号Null() As Boolean
            Return Me.IsNull(Me.tableSender.お届け先電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先電話番号Null()
            Me(Me.tableSender.お届け先電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先Fax番号Null() As Boolean
            Return Me.IsNull(Me.tableSender.お届け先Fax番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先Fax番号Null()
            Me(Me.tableSender.お届け先Fax番号Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SenderOnlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableSenderOnly As SenderOnlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSenderOnly = CType(Me.Table,SenderOnlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSenderOnly.送り主IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenderOnly' にある列 '送り主ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenderOnly.送り主IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主() As String
            Get
                Try 
                    Return CType(Me(Me.tableSenderOnly.送り主Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenderOnly' にある列 '送り主' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenderOnly.送り主Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSenderOnly.送り主フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenderOnly' にある列 '送り主フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenderOnly.送り主フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableSenderOnly.送り主電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenderOnly' にある列 '送り主電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenderOnly.送り主電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主IDNull() As Boolean
            Return Me.IsNull(Me.tableSenderOnly.送り主IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主IDNull()
            Me(Me.tableSenderOnly.送り主IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主Null() As Boolean
            Return Me.IsNull(Me.tableSenderOnly.送り主Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主Null()
            Me(Me.tableSenderOnly.送り主Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主フリガナNull() As Boolean
            Return Me.IsNull(Me.tableSenderOnly.送り主フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主フリガナNull()
            Me(Me.tableSenderOnly.送り主フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主電話番号Null() As Boolean
            Return Me.IsNull(Me.tableSenderOnly.送り主電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主電話番号Null()
            Me(Me.tableSenderOnly.送り主電話番号Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShippingRow
        Inherits Global.System.Data.DataRow
        
        Private tableShipping As ShippingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShipping = CType(Me.Table,ShippingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShipping.送料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Shipping' にある列 '送料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.送料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送料消費税() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShipping.送料消費税Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Shipping' にある列 '送料消費税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.送料消費税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送料合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShipping.送料合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Shipping' にある列 '送料合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.送料合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送料Null() As Boolean
            Return Me.IsNull(Me.tableShipping.送料Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送料Null()
            Me(Me.tableShipping.送料Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送料消費税Null() As Boolean
            Return Me.IsNull(Me.tableShipping.送料消費税Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送料消費税Null()
            Me(Me.tableShipping.送料消費税Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送料合計Null() As Boolean
            Return Me.IsNull(Me.tableShipping.送料合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送料合計Null()
            Me(Me.tableShipping.送料合計Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TaxRow
        Inherits Global.System.Data.DataRow
        
        Private tableTax As TaxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTax = CType(Me.Table,TaxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送料() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTax.送料Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Tax' にある列 '送料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTax.送料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 商品価格() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTax.商品価格Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Tax' にある列 '商品価格' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTax.商品価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 消費税() As String
            Get
                Try 
                    Return CType(Me(Me.tableTax.消費税Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Tax' にある列 '消費税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTax.消費税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送料Null() As Boolean
            Return Me.IsNull(Me.tableTax.送料Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送料Null()
            Me(Me.tableTax.送料Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品価格Null() As Boolean
            Return Me.IsNull(Me.tableTax.商品価格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品価格Null()
            Me(Me.tableTax.商品価格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is消費税Null() As Boolean
            Return Me.IsNull(Me.tableTax.消費税Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set消費税Null()
            Me(Me.tableTax.消費税Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TempExpenseRow
        Inherits Global.System.Data.DataRow
        
        Private tableTempExpense As TempExpenseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempExpense = CType(Me.Table,TempExpenseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日付() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTempExpense.日付Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempExpense' にある列 '日付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempExpense.日付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 内訳() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempExpense.内訳Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempExpense' にある列 '内訳' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempExpense.内訳Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支出() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTempExpense.支出Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempExpense' にある列 '支出' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempExpense.支出Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempExpense.備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempExpense' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempExpense.備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is日付Null() As Boolean
            Return Me.IsNull(Me.tableTempExpense.日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set日付Null()
            Me(Me.tableTempExpense.日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is内訳Null() As Boolean
            Return Me.IsNull(Me.tableTempExpense.内訳Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set内訳Null()
            Me(Me.tableTempExpense.内訳Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支出Null() As Boolean
            Return Me.IsNull(Me.tableTempExpense.支出Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支出Null()
            Me(Me.tableTempExpense.支出Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me.tableTempExpense.備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備考Null()
            Me(Me.tableTempExpense.備考Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TempOrderRow
        Inherits Global.System.Data.DataRow
        
        Private tableTempOrder As TempOrderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempOrder = CType(Me.Table,TempOrderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 注文ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.注文IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '注文ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.注文IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日付() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.日付Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '日付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.日付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主連名() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主連名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主連名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主連名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主郵便番号1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主郵便番号1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主郵便番号1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主郵便番号1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主郵便番号2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主郵便番号2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主郵便番号2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主郵便番号2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主住所() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主電話番号1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主電話番号1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主電話番号1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主電話番号1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主電話番号2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主電話番号2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主電話番号2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主電話番号2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主電話番号3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主電話番号3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主電話番号3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主電話番号3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主Fax番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.送り主Fax番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '送り主Fax番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.送り主Fax番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
