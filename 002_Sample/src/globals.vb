''' <summary>
''' Builds and fills untyped DataTables for grid display. Each structure function returns an empty
''' table with a fixed set of columns, and the matching add method appends one row to such a table
''' by column name. A table has to come from the matching structure function before rows are added,
''' because the add methods look columns up by name.
''' </summary>
Module globals

    Public Function getProcessorStructure() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add(New DataColumn("Availability"))
        dt.Columns.Add(New DataColumn("Caption"))
        dt.Columns.Add(New DataColumn("CpuStatus"))
        dt.Columns.Add(New DataColumn("CurrentClockSpeed"))
        dt.Columns.Add(New DataColumn("DeviceID"))
        dt.Columns.Add(New DataColumn("Level"))
        dt.Columns.Add(New DataColumn("Name"))
        dt.Columns.Add(New DataColumn("ProcessorId"))
        dt.Columns.Add(New DataColumn("ProcessorType"))
        dt.Columns.Add(New DataColumn("SystemName"))

        Return dt
    End Function
    ''' <summary>
    ''' Each parameter goes into the same-named column from getProcessorStructure. NewRow gives the
    ''' row that table's schema, but the row is only part of the table once Rows.Add runs.
    ''' </summary>
    Public Sub addProcessorDevice(ByRef dt As DataTable, ByVal Availability As String, ByVal Caption As String, ByVal CpuStatus As String, ByVal CurrentClockSpeed As String, ByVal DeviceID As String, ByVal Level As String, ByVal Name As String, ByVal ProcessorId As String, ByVal ProcessorType As String, ByVal SystemName As String)
        Dim dr As DataRow = dt.NewRow
        dr.Item("Availability") = Availability
        dr.Item("Caption") = Caption
        dr.Item("CpuStatus") = CpuStatus
        dr.Item("CurrentClockSpeed") = CurrentClockSpeed
        dr.Item("DeviceID") = DeviceID
        dr.Item("Level") = Level
        dr.Item("Name") = Name
        dr.Item("ProcessorId") = ProcessorId
        dr.Item("ProcessorType") = ProcessorType
        dr.Item("SystemName") = SystemName

        dt.Rows.Add(dr)
    End Sub

    Public Function getOnBoardDeviceStructure() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add(New DataColumn("Description"))
        dt.Columns.Add(New DataColumn("DeviceType"))
        dt.Columns.Add(New DataColumn("Enabled"))
        dt.Columns.Add(New DataColumn("Tag"))

        Return dt
    End Function
    ''' <summary>
    ''' Needs a table from getOnBoardDeviceStructure, and each argument lands in the column of the
    ''' same name.
    ''' </summary>
    Public Sub addOnBoardDevice(ByRef dt As DataTable, ByVal Description As String, ByVal DeviceType As String, ByVal Enabled As String, ByVal Tag As String)
        Dim dr As DataRow = dt.NewRow
        dr.Item("Description") = Description
        dr.Item("DeviceType") = DeviceType
        dr.Item("Enabled") = Enabled
        dr.Item("Tag") = Tag
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Pairs with getStructure, whose Property and Value columns it fills; a table without those
    ''' columns makes the Item lookup fail.
    ''' </summary>
    Public Sub addRow(ByRef dt As DataTable, ByVal propertyName As String, ByVal value As String)
        Dim dr As DataRow = dt.NewRow
        dr.Item("Property") = propertyName
        dr.Item("Value") = value
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Columns added without a type default to String, so every value is stored as text.
    ''' </summary>
    Public Function getStructure() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add(New DataColumn("Property"))
        dt.Columns.Add(New DataColumn("Value"))

        Return dt
    End Function

End Module
