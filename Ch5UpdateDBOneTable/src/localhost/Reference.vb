' Carries the outcome of asynchronous web service calls back to handlers: the completed-event
' arguments hold the raw results array alongside any error, cancellation flag and caller state,
' and Result unwraps the first element as a CarsDataSet1. The save completion delegate takes plain
' AsyncCompletedEventArgs, so it delivers no result value.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost
    
    <GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code")>  _
    Public Class getCarsDataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values of the call; only index 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CarsDataSet1
            Get
                ' Throws first if the call failed or was cancelled, so a missing result is never
                ' cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CarsDataSet1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub getCarsDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As getCarsDataSetCompletedEventArgs)
    
    '''<remarks/>
    <GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub saveCarsDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
End Namespace
