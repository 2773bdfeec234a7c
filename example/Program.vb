Option Strict Off
Option Explicit On

'''<summary>
'''Example: one customer's instalments of one sale, a payment, and the dataset as XML.
'''</summary>
Module Program

    ''' <summary>
    ''' Builds three equal instalments for one sale and one client, records a partial payment on the
    ''' first, prints a balance table, then writes the whole dataset as XML.
    ''' </summary>
    Sub Main()
        Dim ds As ClientesCuentasCorrienteDataSet = New ClientesCuentasCorrienteDataSet()
        Dim cuotas As ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteDataTable = ds.ClientesCuentasCorriente
        Dim ventaId As Global.System.Guid = Global.System.Guid.NewGuid
        Dim clienteId As Global.System.Guid = Global.System.Guid.NewGuid
        Dim operadorId As Global.System.Guid = Global.System.Guid.NewGuid
        Dim fecha As Date = #2026-12-01#
        Dim ids() As Global.System.Guid = New Global.System.Guid() {Global.System.Guid.NewGuid, Global.System.Guid.NewGuid, Global.System.Guid.NewGuid}
        ' Cuota runs from 1 to 3 and also indexes ids through cuota - 1, so each row gets its own
        ' key. Due dates fall one, two and three months after fecha, and each row starts with
        ' Pagado 0.
        For cuota As Byte = 1 To 3
            cuotas.AddClientesCuentasCorrienteRow(ids(cuota - 1), ventaId, clienteId, cuota, fecha, fecha.AddMonths(cuota), fecha, 1500.0!, 0.0!, fecha, "Cuota " & cuota & " de 3", fecha, 1, operadorId, fecha, 1, operadorId)
        Next

        ' FindById looks the row up by its Id key, and ids(0) is the key of instalment 1.
        Dim pagada As ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteRow = cuotas.FindById(ids(0))
        pagada.Pagado = 1000.0!
        pagada.FechaUltimoPago = #2026-12-14#
        ' Observaciones now holds DBNull. Reading row.Observaciones would throw, so the table
        ' below leaves that column out.
        pagada.SetObservacionesNull

        Console.WriteLine("Cuota  Vencimiento  Importe   Pagado    Saldo")
        For Each row As ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteRow In cuotas
            ' Saldo is Importe minus Pagado: 1500 - 1000 = 500.00 for instalment 1, and 1500.00
            ' for instalments 2 and 3.
            Console.WriteLine("{0,5}  {1:yyyy-MM-dd}   {2,8:F2}  {3,8:F2}  {4,8:F2}", row.Cuota, row.FechaVencimiento, row.Importe, row.Pagado, (row.Importe - row.Pagado))
        Next
        Console.WriteLine()
        ' WriteSchema puts the XSD ahead of the rows, so a reader can rebuild the typed columns
        ' before loading values.
        ds.WriteXml(Console.Out, XmlWriteMode.WriteSchema)
        Console.WriteLine()
    End Sub
End Module
