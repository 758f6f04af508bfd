Imports System.Data
Imports telmevik.Data
Imports Xunit

Public Class TitulosUbicacionDataSetTests

    <Fact>
    Public Sub Schema_HoldsTheTypedTableWithIdAsKey()
        Dim ds As New TitulosUbicacionDataSet()
        Dim table = ds.TitulosUbicacion
        Assert.Same(table, ds.Tables("TitulosUbicacion"))
        Dim columns = String.Join(" ", table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName & ":" & c.DataType.Name))
        Assert.Equal("Id:Int32 Piso:Int32 AreaId:Int32 TemaId:Int32 EspecialidadId:Int32 SubEspecialidadId:Int32 Path:String " &
                     "FechaAlta:DateTime SucursalAltaId:Int32 OperadorAltaId:Guid FechaModificacion:DateTime " &
                     "SucursalModificacionId:Int32 OperadorModificacionId:Guid", columns)
        Assert.Equal("Sub Especialidad Id", table.SubEspecialidadIdColumn.Caption)
        Assert.Equal(New DataColumn() {table.IdColumn}, table.PrimaryKey)
        Assert.False(table.IdColumn.AllowDBNull)
        Assert.True(table.IdColumn.Unique)
    End Sub

End Class
