' Declares a friend module named Iterators that has no members.
Imports System.Collections.Concurrent

Friend Module Iterators
End Module
