Option Explicit On

Imports System
Imports System.IO

Module _Module

    'variables to control directories and output file names
    Public RnWizardDirectory As String 'program directory name
    ''' <summary>
    ''' UpdateCheck uses this as its help file on load.
    ''' </summary>
    Public RnWizardGuide As String 'user guide url

    'control variables to determine which forms are active/open
    Public AboutDisp As Integer 'About window
    ''' <summary>
    ''' Set to 0 by UpdateCheck when its window closes.
    ''' </summary>
    Public UpdateCheckDisp As Integer 'Update window

    'variables to control for/next/while loops
    ''' <summary>
    ''' Also overwritten by UpdateCheck as a scratch index.
    ''' </summary>
    Public i As Integer
    Public j As Integer
    Public k As Integer 'do not use in a loop

    'variables to define random number set generation loop
    Public GenerationAmount As Integer 'amount of times the random generation loop should run

    'variables for arrays
    Public RandomNumbers() As Integer 'holds random numbers before output to file
    Public RandomHigh As Integer 'array dimension
    Public RandomLow As Integer 'array dimension
    Public ExcludeNumber() As Integer 'excluded numbers array
    Public ExcludeEnd As Integer 'points to the end of the array

    'variable for the random number generator
    Public RandomNumber As Integer
    Public Percent As Integer 'completion percentage of random generator

End Module
