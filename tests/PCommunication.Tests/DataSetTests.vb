''' <summary>
''' Checks the typed task table: rows added in code get keys counting down from -1, are found by
''' that key, survive an XML round trip with every column intact, and refuse to hand back a column
''' that has been set to null.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub TasksAreFoundByKeyAndReadBackFromXml()
        Dim tasks As New db1DataSet()
        tasks.PCommTasks.AddPCommTasksRow(1, "Turn the servo left", "LEFT", "SEND", 1)
        Dim spin As db1DataSet.PCommTasksRow = tasks.PCommTasks.AddPCommTasksRow(2, "Spin without stopping", "SPIN RIGHT", "SEND", 2)
        Assert.Equal(-2, spin.PrimKey)
        Assert.Same(spin, tasks.PCommTasks.FindByPrimKey(-2))

        Dim xml As New IO.StringWriter()
        tasks.WriteXml(xml, Data.XmlWriteMode.WriteSchema)
        Dim copy As New db1DataSet()
        copy.ReadXml(New IO.StringReader(xml.ToString()))
        ' Finding the copy's row by -2 shows that the key is read back from the XML, not numbered
        ' afresh.
        Dim back As db1DataSet.PCommTasksRow = copy.PCommTasks.FindByPrimKey(-2)
        Assert.Equal(2, copy.PCommTasks.Count)
        Assert.Equal(2, back.TaskIDNumber)
        Assert.Equal("Spin without stopping", back.TaskDescription)
        Assert.Equal("SPIN RIGHT", back.Task)
        Assert.Equal("SEND", back.Action)
        Assert.Equal(CByte(2), back.TaskTypeID)
    End Sub

    <Fact>
    Public Sub ReadingAnEmptyColumnThrowsStrongTypingException()
        Dim task As db1DataSet.PCommTasksRow = New db1DataSet().PCommTasks.AddPCommTasksRow(1, "Center the servo", "CENTER", "SEND", 1)
        ' Reading a null column through its typed property throws, so IsActionNull is the check to
        ' make before reading it.
        task.SetActionNull()
        Assert.True(task.IsActionNull())
        Assert.Throws(Of Data.StrongTypingException)(Function() task.Action)
    End Sub
End Class
