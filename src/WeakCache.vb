''' <summary>
''' Caches parsed formulas by their text, holding each Expression2 only through a WeakReference so
''' the collector may reclaim it. The indexer returns a still-live entry or parses again through the
''' owning evaluator and stores the result. Collected entries are swept out only after repeated
''' misses on them while the cache is large.
''' </summary>
Friend NotInheritable Class WeakCache

    Private evaluator As FormulaEvaluator

    Private cache As System.Collections.Generic.Dictionary(Of String, WeakReference)
    Private missCount As Integer


    Public Sub New(owner As FormulaEvaluator)
        evaluator = owner

        cache = New System.Collections.Generic.Dictionary(Of String, WeakReference)
    End Sub

    ''' <summary>
    ''' 清理已释放的缓存项
    ''' </summary>
    Private Sub Purge()
        Dim done As Boolean = False
        While Not done
            done = True
            For Each key As String In cache.Keys
                If Not cache(key).IsAlive Then
                    cache.Remove(key)
                    done = False
                    ' Leave the loop at once, since removing a key invalidates the running
                    ' enumeration; the While loop then rescans until a pass removes nothing.
                    Exit For
                End If
            Next
        End While
    End Sub

    Default Public ReadOnly Property Item(formula As String) As Expression2
        Get
            Dim result As Expression2 = Nothing
            Dim reference As WeakReference = Nothing
            If cache.TryGetValue(formula, reference) Then
                result = TryCast(reference.Target, Expression2)
            End If
            If result Is Nothing Then
                ' A miss counts only when the key existed but its target was collected and more
                ' than 100 keys are held, so the 101st such miss triggers a purge.
                If (reference IsNot Nothing AndAlso cache.Count > 100) Then
                    missCount += 1
                    If missCount > 100 Then
                        Purge()

                        missCount = 0
                    End If
                End If
                Dim parsed As Expression2 = evaluator.Parse(formula)
                ' Replaces a collected entry's reference or adds a new key.
                cache(formula) = New WeakReference(parsed)
                result = parsed
            End If
            Return result
        End Get
    End Property

End Class
