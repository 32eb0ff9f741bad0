' Example: a caller that fills a transfer's detail lines, finds one, writes them to FILE and reads them back.
' Run: dotnet run --project example -- FILE
Imports System.Data
Imports System.Globalization
Imports telmevik.Data

Module Program
    Function Main(args As String()) As Integer
        ' Exactly one argument, the output path, is accepted; any other count prints the usage
        ' line and returns 2, while a completed run returns 0.
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- FILE")
            Return 2
        End If
        Dim file As String = args(0)
        Dim ds As New TransferenciasDetalleDataSet()
        Dim table As TransferenciasDetalleDataSet.TransferenciasDetalleDataTable = ds.TransferenciasDetalle
        ' Both lines get this same TransferenciaId, so they are detail lines of one transfer,
        ' while each keeps its own Id, the key that FindById searches.
        Dim transferenciaId As Guid = Guid.NewGuid()

        ' The positional overload fills all fourteen columns in the order the tests check (Id,
        ' TransferenciaId, TituloId, CntPr, CntCn, CntVn, PrcVta, CntAud, FechaAlta,
        ' SucursalAltaId, OperadorAltaId, FechaModificacion, SucursalModificacionId,
        ' OperadorModificacionId), so 12 lands in CntPr and 149.5 in PrcVta.
        table.AddTransferenciasDetalleRow(Guid.NewGuid(), transferenciaId, Guid.NewGuid(), 12, 10, 2, 149.5F, 10,
                                          Date.Now, 1, Guid.NewGuid(), Date.Now, 3, Guid.NewGuid())
        ' Only the three key columns are set, and the add fails if any of them is missing; the
        ' other eleven columns stay null.
        Dim second As TransferenciasDetalleDataSet.TransferenciasDetalleRow = table.NewTransferenciasDetalleRow()
        second.Id = Guid.NewGuid()
        second.TransferenciaId = transferenciaId
        second.TituloId = Guid.NewGuid()
        table.AddTransferenciasDetalleRow(second)

        Console.WriteLine($"lines: {table.Count}")
        For Each line As TransferenciasDetalleDataSet.TransferenciasDetalleRow In table
            PrintLine(line)
        Next
        Console.WriteLine($"FindById({second.Id}):")
        PrintLine(table.FindById(second.Id))

        ' The schema is written inline with the rows, so the file describes its own columns when
        ' it is read back below.
        ds.WriteXml(file, XmlWriteMode.WriteSchema)
        Dim readBack As New TransferenciasDetalleDataSet()
        readBack.ReadXml(file)
        Console.WriteLine($"read back from {file}: {readBack.TransferenciasDetalle.Count} lines")
        For Each line As TransferenciasDetalleDataSet.TransferenciasDetalleRow In readBack.TransferenciasDetalle
            PrintLine(line)
        Next
        Return 0
    End Function

    ''' <summary>
    ''' A typed getter of an optional column throws when the column is null, so each getter is
    ''' wrapped in a lambda that Opt calls only when its IsXNull check is false.
    ''' </summary>
    Private Sub PrintLine(r As TransferenciasDetalleDataSet.TransferenciasDetalleRow)
        Console.WriteLine($"  Id={r.Id} TransferenciaId={r.TransferenciaId} TituloId={r.TituloId}")
        Console.WriteLine($"    CntPr={Opt(r.IsCntPrNull(), Function() r.CntPr)} CntCn={Opt(r.IsCntCnNull(), Function() r.CntCn)}" &
                          $" CntVn={Opt(r.IsCntVnNull(), Function() r.CntVn)} PrcVta={Opt(r.IsPrcVtaNull(), Function() r.PrcVta)}" &
                          $" CntAud={Opt(r.IsCntAudNull(), Function() r.CntAud)}")
        Console.WriteLine($"    FechaAlta={Opt(r.IsFechaAltaNull(), Function() r.FechaAlta)} SucursalAltaId={Opt(r.IsSucursalAltaIdNull(), Function() r.SucursalAltaId)}" &
                          $" OperadorAltaId={Opt(r.IsOperadorAltaIdNull(), Function() r.OperadorAltaId)}")
        Console.WriteLine($"    FechaModificacion={Opt(r.IsFechaModificacionNull(), Function() r.FechaModificacion)}" &
                          $" SucursalModificacionId={Opt(r.IsSucursalModificacionIdNull(), Function() r.SucursalModificacionId)}" &
                          $" OperadorModificacionId={Opt(r.IsOperadorModificacionIdNull(), Function() r.OperadorModificacionId)}")
    End Sub

    ''' <summary>
    ''' Invariant culture gives the same text on every machine, so PrcVta prints as 149.5 and never
    ''' as 149,5.
    ''' </summary>
    Private Function Opt(isNull As Boolean, read As Func(Of Object)) As String
        Return If(isNull, "null", Convert.ToString(read(), CultureInfo.InvariantCulture))
    End Function
End Module
