Option Strict Off
Option Explicit On

Partial Public Class RakuRakuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempOrderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先連名() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先連名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先連名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先連名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先郵便番号1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先郵便番号1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先郵便番号1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先郵便番号1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先郵便番号2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先郵便番号2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先郵便番号2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先郵便番号2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先住所() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先電話番号1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先電話番号1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先電話番号1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先電話番号1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先電話番号2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先電話番号2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先電話番号2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先電話番号2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先電話番号3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先電話番号3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先電話番号3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先電話番号3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先Fax番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.お届け先Fax番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 'お届け先Fax番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.お届け先Fax番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 商品名() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.商品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '商品名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 商品カテゴリ() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.商品カテゴリColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '商品カテゴリ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.商品カテゴリColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数量() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.数量Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.小計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '小計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.小計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 消費税() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.消費税Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '消費税' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.消費税Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTempOrder.合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TempOrder' にある列 '合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTempOrder.合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsチェックNull() As Boolean
            Return Me.IsNull(Me.tableTempOrder.チェックColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetチェックNull()
            Me(Me.tableTempOrder.チェックColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is注文IDNull() As Boolean
            Return Me.IsNull(Me.tableTempOrder.注文IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set注文IDNull()
            Me(Me.tableTempOrder.注文IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is日付Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set日付Null()
            Me(Me.tableTempOrder.日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主IDNull() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主IDNull()
            Me(Me.tableTempOrder.送り主IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主Null()
            Me(Me.tableTempOrder.送り主Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主フリガナNull() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主フリガナNull()
            Me(Me.tableTempOrder.送り主フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主連名Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主連名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主連名Null()
            Me(Me.tableTempOrder.送り主連名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主郵便番号1Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主郵便番号1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主郵便番号1Null()
            Me(Me.tableTempOrder.送り主郵便番号1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主郵便番号2Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主郵便番号2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主郵便番号2Null()
            Me(Me.tableTempOrder.送り主郵便番号2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主住所Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主住所Null()
            Me(Me.tableTempOrder.送り主住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主電話番号1Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主電話番号1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主電話番号1Null()
            Me(Me.tableTempOrder.送り主電話番号1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主電話番号2Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主電話番号2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主電話番号2Null()
            Me(Me.tableTempOrder.送り主電話番号2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主電話番号3Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主電話番号3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主電話番号3Null()
            Me(Me.tableTempOrder.送り主電話番号3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主Fax番号Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.送り主Fax番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主Fax番号Null()
            Me(Me.tableTempOrder.送り主Fax番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先IDNull() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先IDNull()
            Me(Me.tableTempOrder.お届け先IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先Null()
            Me(Me.tableTempOrder.お届け先Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先フリガナNull() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先フリガナNull()
            Me(Me.tableTempOrder.お届け先フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先連名Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先連名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先連名Null()
            Me(Me.tableTempOrder.お届け先連名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先郵便番号1Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先郵便番号1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先郵便番号1Null()
            Me(Me.tableTempOrder.お届け先郵便番号1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先郵便番号2Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先郵便番号2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先郵便番号2Null()
            Me(Me.tableTempOrder.お届け先郵便番号2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先住所Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先住所Null()
            Me(Me.tableTempOrder.お届け先住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先電話番号1Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先電話番号1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先電話番号1Null()
            Me(Me.tableTempOrder.お届け先電話番号1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先電話番号2Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先電話番号2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先電話番号2Null()
            Me(Me.tableTempOrder.お届け先電話番号2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先電話番号3Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先電話番号3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先電話番号3Null()
            Me(Me.tableTempOrder.お届け先電話番号3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先Fax番号Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.お届け先Fax番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先Fax番号Null()
            Me(Me.tableTempOrder.お届け先Fax番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.商品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名Null()
            Me(Me.tableTempOrder.商品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品カテゴリNull() As Boolean
            Return Me.IsNull(Me.tableTempOrder.商品カテゴリColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品カテゴリNull()
            Me(Me.tableTempOrder.商品カテゴリColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数量Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数量Null()
            Me(Me.tableTempOrder.数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小計Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.小計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小計Null()
            Me(Me.tableTempOrder.小計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is消費税Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.消費税Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set消費税Null()
            Me(Me.tableTempOrder.消費税Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is合計Null() As Boolean
            Return Me.IsNull(Me.tableTempOrder.合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set合計Null()
            Me(Me.tableTempOrder.合計Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class YearDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableYearData As YearDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableYearData = CType(Me.Table,YearDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 年度() As String
            Get
                Try 
                    Return CType(Me(Me.tableYearData.年度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'YearData' にある列 '年度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableYearData.年度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is年度Null() As Boolean
            Return Me.IsNull(Me.tableYearData.年度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set年度Null()
            Me(Me.tableYearData.年度Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CustomerRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustomer As CustomerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomer = CType(Me.Table,CustomerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Customer' にある列 'ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 名前() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.名前Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Customer' にある列 '名前' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.名前Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Customer' にある列 'フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連名() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.連名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Customer' にある列 '連名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.連名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Customer' にある列 '郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 住所1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.住所1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Customer' にある列 '住所1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.住所1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 住所2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.住所2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Customer' にある列 '住所2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.住所2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
