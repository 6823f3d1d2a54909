Namespace RCCarDataSetTableAdapters
    
    '''<summary>
    '''Stores a data set's changes through the table adapters that are set.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        Public Property ChassisTableAdapter() As ChassisTableAdapter
        
        Public Property FrSuspensionTableAdapter() As FrSuspensionTableAdapter
        
        Public Property RrSuspensionTableAdapter() As RrSuspensionTableAdapter
        
        Public Property FrHingePinShimTableAdapter() As FrHingePinShimTableAdapter
        
        Public Property FrInnerCamberTableAdapter() As FrInnerCamberTableAdapter
        
        Public Property FrOuterCamberTableAdapter() As FrOuterCamberTableAdapter
        
        Public Property RrHingePinShimTableAdapter() As RrHingePinShimTableAdapter
        
        Public Property RrInnerCamberTableAdapter() As RrInnerCamberTableAdapter
        
        Public Property RrOuterCamberTableAdapter() As RrOuterCamberTableAdapter
        
        '''<summary>
        '''Parents' inserts and updates go before their children's, children's deletes before their
        '''parents'. Tables whose adapter is Nothing are skipped. Returns the count of rows stored.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As RCCarDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            Dim tables As New Global.System.Collections.Generic.List(Of Global.System.Data.DataTable)
            Dim adapters As New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DbDataAdapter)
            If (Not (Me.ChassisTableAdapter) Is Nothing) Then tables.Add(dataSet.Chassis) : adapters.Add(Me.ChassisTableAdapter.Adapter)
            If (Not (Me.FrSuspensionTableAdapter) Is Nothing) Then tables.Add(dataSet.FrSuspension) : adapters.Add(Me.FrSuspensionTableAdapter.Adapter)
            If (Not (Me.RrSuspensionTableAdapter) Is Nothing) Then tables.Add(dataSet.RrSuspension) : adapters.Add(Me.RrSuspensionTableAdapter.Adapter)
            If (Not (Me.FrHingePinShimTableAdapter) Is Nothing) Then tables.Add(dataSet.FrHingePinShim) : adapters.Add(Me.FrHingePinShimTableAdapter.Adapter)
            If (Not (Me.FrInnerCamberTableAdapter) Is Nothing) Then tables.Add(dataSet.FrInnerCamber) : adapters.Add(Me.FrInnerCamberTableAdapter.Adapter)
            If (Not (Me.FrOuterCamberTableAdapter) Is Nothing) Then tables.Add(dataSet.FrOuterCamber) : adapters.Add(Me.FrOuterCamberTableAdapter.Adapter)
            If (Not (Me.RrHingePinShimTableAdapter) Is Nothing) Then tables.Add(dataSet.RrHingePinShim) : adapters.Add(Me.RrHingePinShimTableAdapter.Adapter)
            If (Not (Me.RrInnerCamberTableAdapter) Is Nothing) Then tables.Add(dataSet.RrInnerCamber) : adapters.Add(Me.RrInnerCamberTableAdapter.Adapter)
            If (Not (Me.RrOuterCamberTableAdapter) Is Nothing) Then tables.Add(dataSet.RrOuterCamber) : adapters.Add(Me.RrOuterCamberTableAdapter.Adapter)
            Dim result As Integer = 0
            For Each state As Global.System.Data.DataViewRowState In {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent}
                For i As Integer = 0 To tables.Count - 1
                    result = (result + Me.UpdateRows(adapters(i), tables(i), state))
                Next
            Next
            For i As Integer = tables.Count - 1 To 0 Step -1
                result = (result + Me.UpdateRows(adapters(i), tables(i), Global.System.Data.DataViewRowState.Deleted))
            Next
            Return result
        End Function
        
        Private Function UpdateRows(ByVal adapter As Global.System.Data.Common.DbDataAdapter, ByVal table As Global.System.Data.DataTable, ByVal state As Global.System.Data.DataViewRowState) As Integer
            Dim rows() As Global.System.Data.DataRow = table.Select(Nothing, Nothing, state)
            If (rows.Length = 0) Then
                Return 0
            End If
            Return adapter.Update(rows)
        End Function
    End Class
    
End Namespace
