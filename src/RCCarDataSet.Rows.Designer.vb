Partial Public Class RCCarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FrInnerCamberRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VertOffset() As Single
            Get
                Return CType(Me(Me.tableFrInnerCamber.VertOffsetColumn),Single)
            End Get
            Set
                Me(Me.tableFrInnerCamber.VertOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuspID() As Integer
            Get
                Return CType(Me(Me.tableFrInnerCamber.SuspIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFrInnerCamber.SuspIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICambID() As Integer
            Get
                Return CType(Me(Me.tableFrInnerCamber.ICambIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFrInnerCamber.ICambIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrSuspensionRow() As FrSuspensionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FrSuspension_FrInnerCamber")),FrSuspensionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FrSuspension_FrInnerCamber"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FrOuterCamberRow
        Inherits Global.System.Data.DataRow
        
        Private tableFrOuterCamber As FrOuterCamberDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFrOuterCamber = CType(Me.Table,FrOuterCamberDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OCambID() As Integer
            Get
                Return CType(Me(Me.tableFrOuterCamber.OCambIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFrOuterCamber.OCambIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HorOffset() As Single
            Get
                Return CType(Me(Me.tableFrOuterCamber.HorOffsetColumn),Single)
            End Get
            Set
                Me(Me.tableFrOuterCamber.HorOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VertOffset() As Single
            Get
                Return CType(Me(Me.tableFrOuterCamber.VertOffsetColumn),Single)
            End Get
            Set
                Me(Me.tableFrOuterCamber.VertOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuspID() As Integer
            Get
                Return CType(Me(Me.tableFrOuterCamber.SuspIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFrOuterCamber.SuspIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrSuspensionRow() As FrSuspensionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FrSuspension_FrOuterCamber")),FrSuspensionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FrSuspension_FrOuterCamber"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FrSuspensionRow
        Inherits Global.System.Data.DataRow
        
        Private tableFrSuspension As FrSuspensionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFrSuspension = CType(Me.Table,FrSuspensionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuspID() As Integer
            Get
                Return CType(Me(Me.tableFrSuspension.SuspIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFrSuspension.SuspIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RideHght() As Single
            Get
                Return CType(Me(Me.tableFrSuspension.RideHghtColumn),Single)
            End Get
            Set
                Me(Me.tableFrSuspension.RideHghtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property X1() As Single
            Get
                Return CType(Me(Me.tableFrSuspension.X1Column),Single)
            End Get
            Set
                Me(Me.tableFrSuspension.X1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Y1() As Single
            Get
                Return CType(Me(Me.tableFrSuspension.Y1Column),Single)
            End Get
            Set
                Me(Me.tableFrSuspension.Y1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Larm() As Single
            Get
                Return CType(Me(Me.tableFrSuspension.LarmColumn),Single)
            End Get
            Set
                Me(Me.tableFrSuspension.LarmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property X2() As Single
            Get
                Return CType(Me(Me.tableFrSuspension.X2Column),Single)
            End Get
            Set
                Me(Me.tableFrSuspension.X2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Y2() As Single
            Get
                Return CType(Me(Me.tableFrSuspension.Y2Column),Single)
            End Get
            Set
                Me(Me.tableFrSuspension.Y2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LCambLnk() As Single
            Get
                Return CType(Me(Me.tableFrSuspension.LCambLnkColumn),Single)
            End Get
            Set
                Me(Me.tableFrSuspension.LCambLnkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laxle() As Single
            Get
                Return CType(Me(Me.tableFrSuspension.LaxleColumn),Single)
            End Get
            Set
                Me(Me.tableFrSuspension.LaxleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LKing() As Single
            Get
                Return CType(Me(Me.tableFrSuspension.LKingColumn),Single)
            End Get
            Set
                Me(Me.tableFrSuspension.LKingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChassisID() As Integer
            Get
                Return CType(Me(Me.tableFrSuspension.ChassisIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFrSuspension.ChassisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Camber() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFrSuspension.CamberColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camber' in table 'FrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrSuspension.CamberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TireDia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFrSuspension.TireDiaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TireDia' in table 'FrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrSuspension.TireDiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TireWidth() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFrSuspension.TireWidthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TireWidth' in table 'FrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrSuspension.TireWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChassisRow() As ChassisRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Chassis_FrSuspension")),ChassisRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Chassis_FrSuspension"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCamberNull() As Boolean
            Return Me.IsNull(Me.tableFrSuspension.CamberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCamberNull()
            Me(Me.tableFrSuspension.CamberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTireDiaNull() As Boolean
            Return Me.IsNull(Me.tableFrSuspension.TireDiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTireDiaNull()
            Me(Me.tableFrSuspension.TireDiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTireWidthNull() As Boolean
            Return Me.IsNull(Me.tableFrSuspension.TireWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTireWidthNull()
            Me(Me.tableFrSuspension.TireWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFrHingePinShimRows() As FrHingePinShimRow()
            If (Me.Table.ChildRelations("FrSuspension_FrHingePinShim") Is Nothing) Then
                Return New FrHingePinShimRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FrSuspension_FrHingePinShim")),FrHingePinShimRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFrInnerCamberRows() As FrInnerCamberRow()
            If (Me.Table.ChildRelations("FrSuspension_FrInnerCamber") Is Nothing) Then
                Return New FrInnerCamberRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FrSuspension_FrInnerCamber")),FrInnerCamberRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFrOuterCamberRows() As FrOuterCamberRow()
            If (Me.Table.ChildRelations("FrSuspension_FrOuterCamber") Is Nothing) Then
                Return New FrOuterCamberRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FrSuspension_FrOuterCamber")),FrOuterCamberRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RrHingePinShimRow
        Inherits Global.System.Data.DataRow
        
        Private tableRrHingePinShim As RrHingePinShimDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRrHingePinShim = CType(Me.Table,RrHingePinShimDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShimThk() As Single
            Get
                Return CType(Me(Me.tableRrHingePinShim.ShimThkColumn),Single)
            End Get
            Set
                Me(Me.tableRrHingePinShim.ShimThkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuspID() As Integer
            Get
                Return CType(Me(Me.tableRrHingePinShim.SuspIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRrHingePinShim.SuspIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrHPinID() As Integer
            Get
                Return CType(Me(Me.tableRrHingePinShim.RrHPinIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRrHingePinShim.RrHPinIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrSuspensionRow() As RrSuspensionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RrSuspension_RrHingePinShim")),RrSuspensionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RrSuspension_RrHingePinShim"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RrInnerCamberRow
        Inherits Global.System.Data.DataRow
        
        Private tableRrInnerCamber As RrInnerCamberDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRrInnerCamber = CType(Me.Table,RrInnerCamberDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OCambID() As Integer
            Get
                Return CType(Me(Me.tableRrInnerCamber.OCambIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRrInnerCamber.OCambIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HorOffset() As Single
            Get
                Return CType(Me(Me.tableRrInnerCamber.HorOffsetColumn),Single)
            End Get
            Set
                Me(Me.tableRrInnerCamber.HorOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VertOffset() As Single
            Get
                Return CType(Me(Me.tableRrInnerCamber.VertOffsetColumn),Single)
            End Get
            Set
                Me(Me.tableRrInnerCamber.VertOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuspID() As Integer
            Get
                Return CType(Me(Me.tableRrInnerCamber.SuspIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRrInnerCamber.SuspIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrSuspensionRow() As RrSuspensionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RrSuspension_RrInnerCamber")),RrSuspensionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RrSuspension_RrInnerCamber"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RrOuterCamberRow
        Inherits Global.System.Data.DataRow
        
        Private tableRrOuterCamber As RrOuterCamberDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRrOuterCamber = CType(Me.Table,RrOuterCamberDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OCambID() As Integer
            Get
                Return CType(Me(Me.tableRrOuterCamber.OCambIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRrOuterCamber.OCambIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HorOffset() As Single
            Get
                Return CType(Me(Me.tableRrOuterCamber.HorOffsetColumn),Single)
            End Get
            Set
                Me(Me.tableRrOuterCamber.HorOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VertOffset() As Single
            Get
                Return CType(Me(Me.tableRrOuterCamber.VertOffsetColumn),Single)
            End Get
            Set
                Me(Me.tableRrOuterCamber.VertOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuspID() As Integer
            Get
                Return CType(Me(Me.tableRrOuterCamber.SuspIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRrOuterCamber.SuspIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrSuspensionRow() As RrSuspensionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RrSuspension_RrOuterCamber")),RrSuspensionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RrSuspension_RrOuterCamber"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RrSuspensionRow
        Inherits Global.System.Data.DataRow
        
        Private tableRrSuspension As RrSuspensionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRrSuspension = CType(Me.Table,RrSuspensionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuspID() As Integer
            Get
                Return CType(Me(Me.tableRrSuspension.SuspIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRrSuspension.SuspIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RideHght() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.RideHghtColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RideHght' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.RideHghtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property X1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.X1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'X1' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.X1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Y1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.Y1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Y1' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.Y1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Larm() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.LarmColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Larm' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.LarmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property X2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.X2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'X2' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.X2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Y2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.Y2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Y2' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.Y2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LCambLnk() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.LCambLnkColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LCambLnk' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.LCambLnkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laxle() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.LaxleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laxle' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.LaxleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LKing() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.LKingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LKing' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.LKingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChassisID() As Integer
            Get
                Return CType(Me(Me.tableRrSuspension.ChassisIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRrSuspension.ChassisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Camber() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.CamberColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camber' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.CamberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TireDia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.TireDiaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TireDia' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.TireDiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TireWidth() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRrSuspension.TireWidthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TireWidth' in table 'RrSuspension' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRrSuspension.TireWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChassisRow() As ChassisRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Chassis_RrSuspension")),ChassisRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Chassis_RrSuspension"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRideHghtNull() As Boolean
            Return Me.IsNull(Me.tableRrSuspension.RideHghtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRideHghtNull()
            Me(Me.tableRrSuspension.RideHghtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsX1Null() As Boolean
            Return Me.IsNull(Me.tableRrSuspension.X1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetX1Null()
            Me(Me.tableRrSuspension.X1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsY1Null() As Boolean
            Return Me.IsNull(Me.tableRrSuspension.Y1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetY1Null()
            Me(Me.tableRrSuspension.Y1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLarmNull() As Boolean
            Return Me.IsNull(Me.tableRrSuspension.LarmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLarmNull()
            Me(Me.tableRrSuspension.LarmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsX2Null() As Boolean
            Return Me.IsNull(Me.tableRrSuspension.X2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetX2Null()
            Me(Me.tableRrSuspension.X2Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
