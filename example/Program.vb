''' <summary>
''' Builds a CajasDataSet with one fully populated caja and one holding only Id, SucursalId and
''' Fecha. It prints the first caja's Saldo, found by key, and reports that the second's is null. It
''' then writes the set with its schema to the path in the first argument and reads it back to count
''' the rows.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim ds As New CajasDataSet()
        Dim today = Date.Today
        Dim first = ds.Cajas.AddCajasRow(Guid.NewGuid(), 1, Guid.NewGuid(), today, today.AddHours(8), 1000, 250.5, 100, 1150.5, 0, 0, Environment.MachineName, today, Guid.NewGuid(), 1, today, Guid.NewGuid(), 1)
        Dim second = ds.Cajas.NewCajasRow()
        second.Id = Guid.NewGuid()
        second.SucursalId = 2
        second.Fecha = today
        ds.Cajas.AddCajasRow(second)

        Console.WriteLine("Saldo of the caja of sucursal 1: " & ds.Cajas.FindById(first.Id).Saldo)
        ' Reading second.Saldo directly would throw StrongTypingException because it was never
        ' set, so the null check has to come first.
        If second.IsSaldoNull() Then Console.WriteLine("Saldo of the caja of sucursal 2 is null")

        ' args(0) must be supplied; the same path is both written and then read.
        ds.WriteXml(args(0), XmlWriteMode.WriteSchema)
        Dim read As New CajasDataSet()
        read.ReadXml(args(0))
        Console.WriteLine("Read " & read.Cajas.Count & " cajas from " & args(0))
    End Sub
End Module
