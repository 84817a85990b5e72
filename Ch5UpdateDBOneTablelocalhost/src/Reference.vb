' Event argument and handler types for asynchronous web service calls. Completion of
' getCarsDataSet carries a results array whose first element is exposed as CarsDataSet1.
' Completion of saveCarsDataset reports only error, cancellation and user state.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCarsDataSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can construct it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CarsDataSet1
        Get
            ' Throws if the call failed or was cancelled, so Result is returned only for a
            ' successful call.
            Me.RaiseExceptionIfNecessary
            ' Element 0 holds the dataset, and an empty array throws here.
            Return CType(Me.results(0),CarsDataSet1)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub getCarsDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As getCarsDataSetCompletedEventArgs)

''' <summary>
''' Plain AsyncCompletedEventArgs, so the save completion has no Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub saveCarsDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
