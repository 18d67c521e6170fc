' Defines a context-bound class marked with the Synchronization attribute, so the remoting
' infrastructure lets only one thread at a time run its members. Square writes the calling
' thread's hash code to the console and returns the square.
Imports System
Imports System.Threading

Imports System.Runtime.Remoting.Contexts
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Activation

Friend Delegate Function SampSyncSqrDelegate(ByVal i As Integer) As Integer

''' <summary>
''' A synchronized class that provides a simple "Square" service
''' </summary>
<Synchronization()> _
Public Class SampleSyncronized
    Inherits ContextBoundObject
    Public Function Square(ByVal i As Integer) As Integer
        Console.Write("The hash of the thread executing ")
        Console.WriteLine("SampleSyncronized.Square is: {0}", _
        Thread.CurrentThread.GetHashCode())

        Return i * i
    End Function
End Class
