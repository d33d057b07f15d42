Imports GrapeCity.Win.MultiRow

''' <summary>
''' Does the grid's part for the two row templates: creates each one, prints its layout
''' and disposes it.
''' </summary>
Module Program

    ''' <summary>
    ''' Each template is created, printed and disposed before the next one is created, because
    ''' PrintLayout disposes whatever it is given.
    ''' </summary>
    Sub Main()
        PrintLayout(New H0404MT.Template_mrs1Line())
        PrintLayout(New H0404MT.Template_mrsMeisai())
    End Sub

    ''' <summary>
    ''' Takes ownership of the template: the Using block disposes it on exit, even if printing
    ''' throws, so a caller must not use it afterwards. Header cells are printed with their Value,
    ''' and row cells with their runtime type name instead.
    ''' </summary>
    Private Sub PrintLayout(ByVal template As Template)
        Using template
            Console.WriteLine("{0}: {1} x {2}", template.GetType().Name, template.Width, template.Height)
            For Each section As ColumnHeaderSection In template.ColumnHeaders
                Console.WriteLine("  column headers {0}: {1} x {2}", section.Name, section.Width, section.Height)
                For Each cell As Cell In section.Cells
                    Console.WriteLine("    {0,-20} at {1,3},{2,2}  {3,3} x {4,2}  {5}", cell.Name, cell.Location.X, cell.Location.Y, cell.Size.Width, cell.Size.Height, cell.Value)
                Next
            Next
            Console.WriteLine("  row: {0} x {1}", template.Row.Width, template.Row.Height)
            For Each cell As Cell In template.Row.Cells
                Console.WriteLine("    {0,-20} {1,-18} at {2,3},{3,2}  {4,3} x {5,2}", cell.Name, cell.GetType().Name, cell.Location.X, cell.Location.Y, cell.Size.Width, cell.Size.Height)
            Next
        End Using
    End Sub

End Module
