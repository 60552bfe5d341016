''' <summary>
''' Progress window shown while a report is filled row by row: callers set ProgressBar.Maximum,
''' call PerformStep per row and Close when done.
''' </summary>
Public NotInheritable Class ProgressForm

End Class
