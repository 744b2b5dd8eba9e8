Partial Public Class RakuRakuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainOrderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.お届け先Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先Null()
            Me(Me.tableMainOrder.お届け先Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先フリガナNull() As Boolean
            Return Me.IsNull(Me.tableMainOrder.お届け先フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先フリガナNull()
            Me(Me.tableMainOrder.お届け先フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先連名Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.お届け先連名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先連名Null()
            Me(Me.tableMainOrder.お届け先連名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.お届け先郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先郵便番号Null()
            Me(Me.tableMainOrder.お届け先郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先住所1Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.お届け先住所1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先住所1Null()
            Me(Me.tableMainOrder.お届け先住所1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先住所2Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.お届け先住所2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先住所2Null()
            Me(Me.tableMainOrder.お届け先住所2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先電話番号Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.お届け先電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先電話番号Null()
            Me(Me.tableMainOrder.お届け先電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先Fax番号Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.お届け先Fax番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先Fax番号Null()
            Me(Me.tableMainOrder.お届け先Fax番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.商品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名Null()
            Me(Me.tableMainOrder.商品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品カテゴリNull() As Boolean
            Return Me.IsNull(Me.tableMainOrder.商品カテゴリColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品カテゴリNull()
            Me(Me.tableMainOrder.商品カテゴリColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数量Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数量Null()
            Me(Me.tableMainOrder.数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小計Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.小計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小計Null()
            Me(Me.tableMainOrder.小計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is消費税Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.消費税Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set消費税Null()
            Me(Me.tableMainOrder.消費税Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is合計Null() As Boolean
            Return Me.IsNull(Me.tableMainOrder.合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set合計Null()
            Me(Me.tableMainOrder.合計Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OwnerRow
        Inherits Global.System.Data.DataRow
        
        Private tableOwner As OwnerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOwner = CType(Me.Table,OwnerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property オーナー名() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.オーナー名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Owner' にある列 'オーナー名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.オーナー名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Owner' にある列 '郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 住所() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Owner' にある列 '住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Owner' にある列 '電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.Fax番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Owner' にある列 'Fax番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.Fax番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eメール() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.EメールColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Owner' にある列 'Eメール' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.EメールColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ホームページ() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.ホームページColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Owner' にある列 'ホームページ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.ホームページColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isオーナー名Null() As Boolean
            Return Me.IsNull(Me.tableOwner.オーナー名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setオーナー名Null()
            Me(Me.tableOwner.オーナー名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableOwner.郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set郵便番号Null()
            Me(Me.tableOwner.郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is住所Null() As Boolean
            Return Me.IsNull(Me.tableOwner.住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set住所Null()
            Me(Me.tableOwner.住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is電話番号Null() As Boolean
            Return Me.IsNull(Me.tableOwner.電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set電話番号Null()
            Me(Me.tableOwner.電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax番号Null() As Boolean
            Return Me.IsNull(Me.tableOwner.Fax番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax番号Null()
            Me(Me.tableOwner.Fax番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEメールNull() As Boolean
            Return Me.IsNull(Me.tableOwner.EメールColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEメールNull()
            Me(Me.tableOwner.EメールColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsホームページNull() As Boolean
            Return Me.IsNull(Me.tableOwner.ホームページColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetホームページNull()
            Me(Me.tableOwner.ホームページColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SenderRow
        Inherits Global.System.Data.DataRow
        
        Private tableSender As SenderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSender = CType(Me.Table,SenderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSender.送り主IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 '送り主ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.送り主IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.送り主Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 '送り主' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.送り主Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.送り主フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 '送り主フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.送り主フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主連名() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.送り主連名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 '送り主連名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.送り主連名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.送り主郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 '送り主郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.送り主郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主住所1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.送り主住所1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 '送り主住所1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.送り主住所1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主住所2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.送り主住所2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 '送り主住所2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.送り主住所2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.送り主電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 '送り主電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.送り主電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 送り主Fax番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.送り主Fax番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 '送り主Fax番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.送り主Fax番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSender.お届け先IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 'お届け先ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.お届け先IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.お届け先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 'お届け先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.お届け先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.お届け先フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 'お届け先フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.お届け先フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先連名() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.お届け先連名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 'お届け先連名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.お届け先連名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.お届け先郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 'お届け先郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.お届け先郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先住所1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.お届け先住所1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 'お届け先住所1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.お届け先住所1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先住所2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.お届け先住所2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 'お届け先住所2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.お届け先住所2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.お届け先電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 'お届け先電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.お届け先電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お届け先Fax番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableSender.お届け先Fax番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Sender' にある列 'お届け先Fax番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSender.お届け先Fax番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主IDNull() As Boolean
            Return Me.IsNull(Me.tableSender.送り主IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主IDNull()
            Me(Me.tableSender.送り主IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主Null() As Boolean
            Return Me.IsNull(Me.tableSender.送り主Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主Null()
            Me(Me.tableSender.送り主Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主フリガナNull() As Boolean
            Return Me.IsNull(Me.tableSender.送り主フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主フリガナNull()
            Me(Me.tableSender.送り主フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主連名Null() As Boolean
            Return Me.IsNull(Me.tableSender.送り主連名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主連名Null()
            Me(Me.tableSender.送り主連名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableSender.送り主郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主郵便番号Null()
            Me(Me.tableSender.送り主郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主住所1Null() As Boolean
            Return Me.IsNull(Me.tableSender.送り主住所1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主住所1Null()
            Me(Me.tableSender.送り主住所1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主住所2Null() As Boolean
            Return Me.IsNull(Me.tableSender.送り主住所2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主住所2Null()
            Me(Me.tableSender.送り主住所2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主電話番号Null() As Boolean
            Return Me.IsNull(Me.tableSender.送り主電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主電話番号Null()
            Me(Me.tableSender.送り主電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送り主Fax番号Null() As Boolean
            Return Me.IsNull(Me.tableSender.送り主Fax番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送り主Fax番号Null()
            Me(Me.tableSender.送り主Fax番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先IDNull() As Boolean
            Return Me.IsNull(Me.tableSender.お届け先IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先IDNull()
            Me(Me.tableSender.お届け先IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先Null() As Boolean
            Return Me.IsNull(Me.tableSender.お届け先Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお届け先Null()
            Me(Me.tableSender.お届け先Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお届け先フリガナNull() As Boolean
            Return Me.IsNull(Me.tableSender.お届け先フリガナColumn)
        End Function
        
    End Class
    
End Class
