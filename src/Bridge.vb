Imports System.IO
''' <summary>
''' The only way values get in is process. Each group of properties reflects the last section of its
''' kind that was read, and it is meaningful only while that section's valid flag is True.
''' </summary>
Public Class Bridge

    ''''''''''''''''''''''''''''''''''
    '' Code for reading Bridge Interface files
    ''''''''''''''''''''''''''''''''''

    Private USCultureInfo As New System.Globalization.CultureInfo("en-US") ' for attempted standardization on US number format

    '' The class is publicly defined here but the constructs are only exposed through functions to cause the setting of the 
    '' property to streamline use of the class within other code

    '' Build Wizard
    Public ReadOnly Property build_cpuDescr() As String
        Get
            Return build_cpuDescrI
        End Get
    End Property
    Public ReadOnly Property build_cpuSpeed() As Double
        Get
            Return build_cpuSpeedI
        End Get
    End Property
    Public ReadOnly Property build_numCpus() As Integer
        Get
            Return build_numCpusI
        End Get
    End Property
    Public ReadOnly Property build_hypthr() As String
        Get
            Return build_hypthrI
        End Get
    End Property
    Public ReadOnly Property build_cpuFileName() As String
        Get
            Return build_cpuFileNameI
        End Get
    End Property
    Public ReadOnly Property build_zaapFileName() As String
        Get
            Return build_zaapFileNameI
        End Get
    End Property
    Public ReadOnly Property build_zaapAvailable() As String
        Get
            Return build_zaapAvailableI
        End Get
    End Property
    Public ReadOnly Property build_zaapCpuDescr() As String
        Get
            Return build_zaapCpuDescrI
        End Get
    End Property
    Public ReadOnly Property build_zaapSpeed() As Double
        Get
            Return build_zaapSpeedI
        End Get
    End Property
    Public ReadOnly Property build_zaapNum() As String
        Get
            Return build_zaapNumI
        End Get
    End Property
    Public ReadOnly Property build_zaapCrossOver() As String
        Get
            Return build_zaapCrossOverI
        End Get
    End Property
    Public ReadOnly Property build_zaapHonor() As String
        Get
            Return build_zaapHonorI
        End Get
    End Property
    Public ReadOnly Property build_ziipFileName() As String
        Get
            Return build_ziipFileNameI
        End Get
    End Property
    Public ReadOnly Property build_ziipAvailable() As String
        Get
            Return build_ziipAvailableI
        End Get
    End Property
    Public ReadOnly Property build_ziipCpuDescr() As String
        Get
            Return build_ziipCpuDescrI
        End Get
    End Property
    Public ReadOnly Property build_ziipSpeed() As Double
        Get
            Return build_ziipSpeedI
        End Get
    End Property
    Public ReadOnly Property build_ziipNum() As String
        Get
            Return build_ziipNumI
        End Get
    End Property
    Public ReadOnly Property build_ziipHonor() As String
        Get
            Return build_ziipHonorI
        End Get
    End Property
    Public ReadOnly Property build_workloadFileName() As String
        Get
            Return build_workloadFileNameI
        End Get
    End Property

    ' RunWizard
    Public ReadOnly Property rw_numProcessors() As Integer
        Get
            Return rw_numProcessorsI
        End Get
    End Property
    ''' <summary>
    ''' Array properties return the stored arrays themselves. ReadOnly only prevents replacing the
    ''' array, and callers can still change its elements.
    ''' </summary>
    Public ReadOnly Property rw_cpuDescr() As String()
        Get
            Return rw_cpuDescrI
        End Get
    End Property
    Public ReadOnly Property rw_cpuspeed() As Double()
        Get
            Return rw_cpuSpeedI
        End Get
    End Property
    Public ReadOnly Property rw_numCpus() As Integer()
        Get
            Return rw_numCpusI
        End Get
    End Property
    Public ReadOnly Property rw_hypthr() As String()
        Get
            Return rw_hypthrI
        End Get
    End Property
    Public ReadOnly Property rw_zaapAvailable() As String()
        Get
            Return rw_zaapAvailableI
        End Get
    End Property
    Public ReadOnly Property rw_zaapCpuDescr() As String()
        Get
            Return rw_zaapCpuDescrI
        End Get
    End Property
    Public ReadOnly Property rw_zaapCpuSpeed() As Double()
        Get
            Return rw_zaapCpuSpeedI
        End Get
    End Property
    Public ReadOnly Property rw_zaapNumCpu() As Integer()
        Get
            Return rw_zaapNumCpuI
        End Get
    End Property
    Public ReadOnly Property rw_ziipAvailable() As String()
        Get
            Return rw_ziipAvailableI
        End Get
    End Property
    Public ReadOnly Property rw_ziipCpuDescr() As String()
        Get
            Return rw_ziipCpuDescrI
        End Get
    End Property
    Public ReadOnly Property rw_ziipCpuspeed() As Double()
        Get
            Return rw_ziipCpuSpeedI
        End Get
    End Property
    Public ReadOnly Property rw_ziipNumCpu() As Integer()
        Get
            Return rw_ziipNumCpuI
        End Get
    End Property
    Public ReadOnly Property rw_zaapOnZiip() As String()
        Get
            Return rw_zaapOnZiipI
        End Get
    End Property

    Public ReadOnly Property rw_numberofCPLpars() As Integer()
        Get
            Return rw_numberOfCPLparsI
        End Get
    End Property
    Public ReadOnly Property rw_numberOfZaapLpars() As Integer()
        Get
            Return rw_numberOfZaapLparsI
        End Get
    End Property
    Public ReadOnly Property rw_numberOfZiipLpars() As Integer()
        Get
            Return rw_numberOfZiipLparsI
        End Get
    End Property
    ''' <summary>
    ''' The first index is the processor, from 0 to rw_numProcessors - 1. The second is the LPAR,
    ''' from 0 to rw_numberofCPLpars(processor) - 1. These arrays are Nothing until a Run Wizard
    ''' section has got past its processor count.
    ''' </summary>
    Public ReadOnly Property rw_cpLparName() As String()()
        Get
            Return rw_cpLparNameI
        End Get
    End Property
    Public ReadOnly Property rw_cpLparLcp() As Double()()
        Get
            Return rw_cpLparLcpI
        End Get
    End Property
    Public ReadOnly Property rw_cpLparWeight() As Double()()
        Get
            Return rw_cpLparWeightI
        End Get
    End Property
    Public ReadOnly Property rw_cpLparCap() As String()()
        Get
            Return rw_cpLparCapI
        End Get
    End Property
    Public ReadOnly Property rw_zaapLparName() As String()()
        Get
            Return rw_zaapLparNameI
        End Get
    End Property
    Public ReadOnly Property rw_zaapLparLcp() As Double()()
        Get
            Return rw_zaapLparLcpI
        End Get
    End Property
    Public ReadOnly Property rw_zaapLparWeight() As Double()()
        Get
            Return rw_zaapLparWeightI
        End Get
    End Property
    Public ReadOnly Property rw_zaapLparCap() As String()()
        Get
            Return rw_zaapLparCapI
        End Get
    End Property
    Public ReadOnly Property rw_zaapLparHp() As String()()
        Get
            Return rw_zaapLparHpI
        End Get
    End Property
    Public ReadOnly Property rw_ziipLparName() As String()()
        Get
            Return rw_ziipLparNameI
        End Get
    End Property
    Public ReadOnly Property rw_ziipLparLcp() As Double()()
        Get
            Return rw_ziipLparLcpI
        End Get
    End Property
    Public ReadOnly Property rw_ziipLparWeight() As Double()()
        Get
            Return rw_ziipLparWeightI
        End Get
    End Property
    Public ReadOnly Property rw_ziipLparCap() As String()()
        Get
            Return rw_ziipLparCapI
        End Get
    End Property
    Public ReadOnly Property rw_ziipLparHp() As String()()
        Get
            Return rw_ziipLparHpI
        End Get
    End Property

    ' Multi-Image
    Public ReadOnly Property mi_numImages() As Integer
        Get
            Return mi_numImagesI
        End Get
    End Property
    Public ReadOnly Property mi_imagesFiles() As String()
        Get
            Return mi_imageFilesI
        End Get
    End Property
    Public ReadOnly Property mi_numProcessors() As Integer
        Get
            Return mi_numProcessorsI
        End Get
    End Property
    Public ReadOnly Property mi_cpuDescr() As String()
        Get
            Return mi_cpuDescrI
        End Get
    End Property
    Public ReadOnly Property mi_cpuSpeed() As Double()
        Get
            Return mi_cpuSpeedI
        End Get
    End Property
    Public ReadOnly Property mi_numCpus() As Integer()
        Get
            Return mi_numCpusI
        End Get
    End Property
    Public ReadOnly Property mi_hypthr() As String()
        Get
            Return mi_hypthrI
        End Get
    End Property
    Public ReadOnly Property mi_zaapAvailable() As String()
        Get
            Return mi_zaapAvailableI
        End Get
    End Property
    Public ReadOnly Property mi_zaapCpuDescr() As String()
        Get
            Return mi_zaapCpuDescrI
        End Get
    End Property
    Public ReadOnly Property mi_zaapCpuSpeed() As Double()
        Get
            Return mi_zaapCpuSpeedI
        End Get
    End Property
    Public ReadOnly Property mi_zaapNumCpu() As Integer()
        Get
            Return mi_zaapNumCpuI
        End Get
    End Property
    Public ReadOnly Property mi_ziipAvailable() As String()
        Get
            Return mi_ziipAvailableI
        End Get
    End Property
    Public ReadOnly Property mi_ziipCpuDescr() As String()
        Get
            Return mi_ziipCpuDescrI
        End Get
    End Property
    Public ReadOnly Property mi_ziipCpuSpeed() As Double()
        Get
            Return mi_ziipCpuSpeedI
        End Get
    End Property
    Public ReadOnly Property mi_ziipNumCpu() As Integer()
        Get
            Return mi_ziipNumCpuI
        End Get
    End Property
    Public ReadOnly Property mi_zaapOnZiip() As String()
        Get
            Return mi_zaapOnZiipI
        End Get
    End Property

    Public ReadOnly Property mi_numberOfCPLpars() As Integer()
        Get
            Return mi_numberOfCPLparsI
        End Get
    End Property
    Public ReadOnly Property mi_numberOfZaapLpars() As Integer()
        Get
            Return mi_numberOfZaapLparsI
        End Get
    End Property
    Public ReadOnly Property mi_numberOfZiipLpars() As Integer()
        Get
            Return mi_numberOfZiipLparsI
        End Get
    End Property
    Public ReadOnly Property mi_cpLparName() As String()()
        Get
            Return mi_cpLparNameI
        End Get
    End Property
    Public ReadOnly Property mi_cpLparLcp() As Double()()
        Get
            Return mi_cpLparLcpI
        End Get
    End Property
    Public ReadOnly Property mi_cpLparWeight() As Double()()
        Get
            Return mi_cpLparWeightI
        End Get
    End Property
    Public ReadOnly Property mi_cpLparMips() As Double()()
        Get
            Return mi_cpLparMipsI
        End Get
    End Property
    Public ReadOnly Property mi_cpLparCap() As String()()
        Get
            Return mi_cpLparCapI
        End Get
    End Property
    Public ReadOnly Property mi_zaapLparName() As String()()
        Get
            Return mi_zaapLparNameI
        End Get
    End Property
    Public ReadOnly Property mi_zaapLparLcp() As Double()()
        Get
            Return mi_zaapLparLcpI
        End Get
    End Property
    Public ReadOnly Property mi_zaaplparWeight() As Double()()
        Get
            Return mi_zaapLparWeightI
        End Get
    End Property
    Public ReadOnly Property mi_zaaplparMips() As Double()()
        Get
            Return mi_zaapLparMipsI
        End Get
    End Property
    Public ReadOnly Property mi_zaapLparCap() As String()()
        Get
            Return mi_zaapLparCapI
        End Get
    End Property
    Public ReadOnly Property mi_zaapLparHp() As String()()
        Get
            Return mi_zaapLparHpI
        End Get
    End Property
    Public ReadOnly Property mi_ziipLparName() As String()()
        Get
            Return mi_ziipLparNameI
        End Get
    End Property
    Public ReadOnly Property mi_ziipLparLcp() As Double()()
        Get
            Return mi_ziipLparLcpI
        End Get
    End Property
    Public ReadOnly Property mi_ziipLparWeight() As Double()()
        Get
            Return mi_ziipLparWeightI
        End Get
    End Property
    Public ReadOnly Property mi_ziipLparMips() As Double()()
        Get
            Return mi_ziipLparMipsI
        End Get
    End Property
    Public ReadOnly Property mi_ziipLparCap() As String()()
        Get
            Return mi_ziipLparCapI
        End Get
    End Property
    Public ReadOnly Property mi_ziipLparHp() As String()()
        Get
            Return mi_ziipLparHpI
        End Get
    End Property

    ' valid Flags
    Public ReadOnly Property buildValid() As Boolean
        Get
            ' No flag is reset by process itself. A flag changes only when a section of its kind
            ' is met, so a file without that section leaves both the flag and the values from an
            ' earlier read.
            Return buildValidI
        End Get
    End Property
    Public ReadOnly Property rwValid() As Boolean
        Get
            Return rwValidI
        End Get
    End Property
    Public ReadOnly Property miValid() As Boolean
        Get
            Return miValidI
        End Get
    End Property

    '' Construct items for storing items loaded from a Bridge Interface file

    '' Build Wizard
    Private build_cpuDescrI As String
    Private build_cpuSpeedI As Double
    Private build_numCpusI As Integer
    Private build_hypthrI As String

    Private build_cpuFileNameI As String
    Private build_zaapFileNameI As String
    Private build_zaapAvailableI As String
    Private build_zaapCpuDescrI As String
    Private build_zaapSpeedI As Double
    Private build_zaapNumI As String
    Private build_zaapCrossOverI As String
    Private build_zaapHonorI As String

    Private build_ziipFileNameI As String
    Private build_ziipAvailableI As String
    Private build_ziipCpuDescrI As String
    Private build_ziipSpeedI As Double
    Private build_ziipNumI As String
    Private build_ziipHonorI As String

    Private build_workloadFileNameI As String

    '' RunWizard
    Private rw_numProcessorsI As Integer
    Private rw_cpuDescrI() As String
    Private rw_cpuSpeedI() As Double
    Private rw_numCpusI() As Integer
    Private rw_hypthrI() As String

    Private rw_zaapAvailableI() As String
    Private rw_zaapCpuDescrI() As String
    Private rw_zaapCpuSpeedI() As Double
    Private rw_zaapNumCpuI() As Integer

    Private rw_ziipAvailableI() As String
    Private rw_ziipCpuDescrI() As String
    Private rw_ziipCpuSpeedI() As Double
    Private rw_ziipNumCpuI() As Integer
    Private rw_zaapOnZiipI() As String

    ''' to track the multiple lpars for each processor, the counters for each lpar type, name
    ''' cycle time and weights are stored within the same subscript with each of the other lpar
    ''' attributes that have both a track and lpar attribute that follow on from each other
    ''' and would be hard to use within a loop

    Private rw_numberOfCPLparsI() As Integer
    Private rw_numberOfZaapLparsI() As Integer
    Private rw_numberOfZiipLparsI() As Integer

    Private rw_cpLparNameI()() As String
    Private rw_cpLparLcpI()() As Double
    Private rw_cpLparWeightI()() As Double
    Private rw_cpLparCapI()() As String

    Private rw_zaapLparNameI()() As String
    Private rw_zaapLparLcpI()() As Double
    Private rw_zaapLparWeightI()() As Double
    Private rw_zaapLparCapI()() As String
    Private rw_zaapLparHpI()() As String

    Private rw_ziipLparNameI()() As String
    Private rw_ziipLparLcpI()() As Double
    Private rw_ziipLparWeightI()() As Double
    Private rw_ziipLparCapI()() As String
    Private rw_ziipLparHpI()() As String

    '' Multiple Image Wizard

    Private mi_numImagesI As Integer    ' number of images configured
    ''' <summary>
    ''' This array is resized only when the image count is between 2 and 10, so its length can
    ''' differ from mi_numImages.
    ''' </summary>
    Private mi_imageFilesI() As String  ' list of image files conigured

    Private mi_numProcessorsI As Integer
    Private mi_cpuDescrI() As String
    Private mi_cpuSpeedI() As Double
    Private mi_numCpusI() As Integer
    Private mi_hypthrI() As String

    Private mi_zaapAvailableI() As String
    Private mi_zaapCpuDescrI() As String
    Private mi_zaapCpuSpeedI() As Double
    Private mi_zaapNumCpuI() As Integer

    Private mi_ziipAvailableI() As String
    Private mi_ziipCpuDescrI() As String
    Private mi_ziipCpuSpeedI() As Double
    Private mi_ziipNumCpuI() As Integer
    Private mi_zaapOnZiipI() As String

    ''' to track the multiple lpars for each processor, the counters for each lpar type, name
    ''' cycle time and weights are stored within the same subscript with each of the other lpar
    ''' attributes that have both a track and lpar attribute that follow on from each other
    ''' and would be hard to use within a loop

    Private mi_numberOfCPLparsI() As Integer
    Private mi_numberOfZaapLparsI() As Integer
    Private mi_numberOfZiipLparsI() As Integer

    Private mi_cpLparNameI()() As String
    Private mi_cpLparLcpI()() As Double
    Private mi_cpLparWeightI()() As Double
    Private mi_cpLparMipsI()() As Double
    Private mi_cpLparCapI()() As String

    Private mi_zaapLparNameI()() As String
    Private mi_zaapLparLcpI()() As Double
    Private mi_zaapLparWeightI()() As Double
    Private mi_zaapLparMipsI()() As Double
    Private mi_zaapLparCapI()() As String
    Private mi_zaapLparHpI()() As String

    Private mi_ziipLparNameI()() As String
    Private mi_ziipLparLcpI()() As Double
    Private mi_ziipLparWeightI()() As Double
    Private mi_ziipLparMipsI()() As Double
    Private mi_ziipLparCapI()() As String
    Private mi_ziipLparHpI()() As String

    ''' <summary>
    ''' valid flags for each wizard section
    ''' </summary>
    ''' There are two problems solved by these flags
    '''    1a. If the Section not loaded in the bridge interface file then the values should be set to invalid
    '''    1b. if there is an error in any value of the section that causes a bail process to occur, then the
    '''        data structures in the Bridge might not contain correct data is should be considered invalid
    Private buildValidI As Boolean
    Private rwValidI As Boolean
    Private miValidI As Boolean


    ''' <summary>
    ''' read the bridge interface file
    ''' </summary>
    ''' <param name="fileName">Name of the file to read (with path)</param>
    ''' Procedure to read the data in each line and place the items into storage
    ''' Essentially, this procedure handles the construct of the file and
    ''' passes appropriate token data to the other procedures to handle more
    ''' detailed actions
    Public Sub process(ByVal fileName As String)

        ' A line with a section name is one that begins with '"<' token
        ' the files is very regular in its structure of Section Name followed by Values
        ' The basic operation will be to read the section name and them call the
        ' appropriate procedure, passing the name
        ' the process read of section names will then be repeated till end of file

        Try
            ' Any exception raised inside a handler ends up in the Catch below. Examples are a
            ' missing field, an unparsable number, or end of file inside a section. The rest of
            ' the file is then not read, and sections read before the failure keep their values
            ' and flags.
            Using sr As StreamReader = New StreamReader(fileName)

                Dim line As String

                ' Read each line from the file.
                line = sr.ReadLine()
                ' Each handler reads exactly the lines of its section and returns, so the next
                ' line read here is tested as a new marker. A line that matches no marker is
                ' skipped, one line at a time. This includes the rest of a section whose handler
                ' stopped early.
                Do While (Not line Is Nothing)

                    ' Process a line

                    If line.StartsWith("""<Build") Then
                        processbuild(sr)
                    ElseIf line.StartsWith("""<Run Wiz") Then
                        processRWizard(sr)
                    ElseIf line.StartsWith("""<Multi") Then
                        processMIRWizard(sr)
                    End If

                    ' go back and get the next line
                    line = sr.ReadLine()


                Loop

                ' done reading the file, close object
                sr.Close()
            End Using
        Catch E As Exception
            ' Let the user know what went wrong.

            MsgBox("Problem with Bridge Interface File" & vbCrLf & E.Message)
            ' The message box and console lines are the only report of a failure; process itself
            ' returns normally to its caller.
            Console.WriteLine("The file could not be read:")
            Console.WriteLine(E.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Read the Build Wizard section (there is only one in the file)
    ''' </summary>
    ''' <param name="sr">Streamreader from which to read data</param>
    ''' <returns>String to be ignored</returns>
    ''' The Build section contains simple re-reads of section values, without names.
    ''' No look-ahead is required and a new section name can be read after completion
    ''' of the Build Section.  
    Private Function processbuild(ByVal sr As StreamReader) As String

        'the order of the values within the configurator file are used to set values

        Dim line() As String

        buildValidI = False

        line = getLine(sr)
        ' Only this first label is checked. The 18 lines after it are taken purely by position,
        ' and whatever label they carry in field 0 is ignored, so the section is always 19 lines.
        ' On a mismatch only this one line is consumed, and the remaining lines of the section are
        ' then skipped by process.
        If line(0) = "General Purpose CPU Description" Then
            ' bring in the values from file and set the values in the Structure
            build_cpuDescrI = line(1)

            line = getLine(sr)
            ' Parsing with en-US fixes the decimal separator as a period whatever the machine
            ' culture, so "2.5" reads as 2.5 everywhere. A grouping comma cannot reach this call
            ' because getLine has already split on it.
            build_cpuSpeedI = Double.Parse(line(1), USCultureInfo)

            line = getLine(sr)
            ' Integer.Parse rejects a value such as "4.0" with a FormatException, and that stops
            ' the read of the whole file.
            build_numCpusI = Integer.Parse(line(1), USCultureInfo)

            line = getLine(sr)
            build_hypthrI = line(1)

            line = getLine(sr)
            build_cpuFileNameI = line(1)

            line = getLine(sr)
            build_zaapFileNameI = line(1)

            line = getLine(sr)
            build_zaapAvailableI = line(1)

            line = getLine(sr)
            build_zaapCpuDescrI = line(1)

            line = getLine(sr)
            build_zaapSpeedI = Double.Parse(line(1), USCultureInfo)

            line = getLine(sr)
            ' The Build section keeps the zaap and ziip counts as text without parsing them,
            ' unlike the per-processor counts in the Run Wizard and Multi-Image sections.
            build_zaapNumI = line(1)

            line = getLine(sr)
            build_zaapCrossOverI = line(1)

            line = getLine(sr)
            build_zaapHonorI = line(1)

            line = getLine(sr)
            build_ziipFileNameI = line(1)

            line = getLine(sr)
            build_ziipAvailableI = line(1)

            line = getLine(sr)
            build_ziipCpuDescrI = line(1)

            line = getLine(sr)
            build_ziipSpeedI = Double.Parse(line(1), USCultureInfo)

            line = getLine(sr)
            build_ziipNumI = line(1)

            line = getLine(sr)
            build_ziipHonorI = line(1)

            line = getLine(sr)
            build_workloadFileNameI = line(1)

            ' set the section valid flag
            buildValidI = True
        Else
            ' section has errors, set valid flag to false
            buildValidI = False
        End If

        ' process ignores this return value; callers read buildValid instead.
        Return buildValidI

    End Function

    ''' <summary>
    ''' Process the Run Wizard Section
    ''' </summary>
    ''' <param name="sr">StreamReader from which to take values</param>
    ''' <returns>Boolean (always False)</returns>
    ''' 
    Private Function processRWizard(ByVal sr As StreamReader) As Boolean

        Dim line() As String
        Dim counter As Integer

        ' first check the basic conditions of the section load and that the Number of Processors value is within a valid range
        ' if the the bridge interface file is not valid, then set validFlag to false and bail out

        ' declare local variables for the lpar items read in the file to be passed to the other arrays
        rwValidI = False

        ' rwValidI was cleared before this first read, so an exception anywhere in the section
        ' leaves the section marked invalid. So does an early exit on a bad header or count.
        line = getLine(sr)

        Dim cpLparCount As Integer
        Dim zaapLparCount As Integer
        Dim ziipLparCount As Integer
        Dim rwError As Boolean

        ' LPAR data is built in these locals and copied to the fields only after the processor
        ' loop ends. An exception part way through therefore leaves the earlier LPAR arrays in the
        ' fields, with rwValid False.
        Dim cpLparName()() As String
        Dim cpLparLcp()() As Double
        Dim cpLparWeight()() As Double
        Dim cpLparCap()() As String

        Dim zaapLparName()() As String
        Dim zaapLparLcp()() As Double
        Dim zaapLparWeight()() As Double
        Dim zaapLparCap()() As String
        Dim zaapLparHp()() As String

        Dim ziipLparName()() As String
        Dim ziipLparLcp()() As Double
        Dim ziipLparWeight()() As Double
        Dim ziipLparCap()() As String
        Dim ziipLparHp()() As String

        If line(0) = "Number of Processors (1 to 8)" Then
            ' The count is stored before the range check, so rw_numProcessors can report a value
            ' outside 1 to 8 while rwValid stays False. A count of zero, a negative count or one
            ' above 8 reads nothing more here, and process then skips the section's remaining
            ' lines.
            rw_numProcessorsI = Integer.Parse(line(1), USCultureInfo)
            If rw_numProcessorsI > 0 And rw_numProcessorsI < 9 Then

                ' Dimension arrays
                ReDim rw_cpuDescrI(0 To rw_numProcessorsI - 1)
                ' These per-processor arrays are rebuilt directly on the fields. ReDim without
                ' Preserve drops their earlier contents, and they hold the new values even if a
                ' later line fails.
                ReDim rw_cpuSpeedI(0 To rw_numProcessorsI - 1)
                ReDim rw_numCpusI(0 To rw_numProcessorsI - 1)
                ReDim rw_hypthrI(0 To rw_numProcessorsI - 1)

                ReDim rw_zaapAvailableI(0 To rw_numProcessorsI - 1)
                ReDim rw_zaapCpuDescrI(0 To rw_numProcessorsI - 1)
                ReDim rw_zaapCpuSpeedI(0 To rw_numProcessorsI - 1)
                ReDim rw_zaapNumCpuI(0 To rw_numProcessorsI - 1)

                ReDim rw_ziipAvailableI(0 To rw_numProcessorsI - 1)
                ReDim rw_ziipCpuDescrI(0 To rw_numProcessorsI - 1)
                ReDim rw_ziipCpuSpeedI(0 To rw_numProcessorsI - 1)
                ReDim rw_ziipNumCpuI(0 To rw_numProcessorsI - 1)
                ReDim rw_zaapOnZiipI(0 To rw_numProcessorsI - 1)

                ' process the processor lines 
                For counter = 0 To rw_numProcessorsI - 1

                    ' Each processor takes 13 lines in this fixed order, and their labels are not
                    ' checked. Two processors take 26 lines after the header.
                    line = getLine(sr)
                    rw_cpuDescrI(counter) = line(1)

                    line = getLine(sr)
                    rw_cpuSpeedI(counter) = Double.Parse(line(1), USCultureInfo)

                    line = getLine(sr)
                    rw_numCpusI(counter) = Integer.Parse(line(1), USCultureInfo)

                    line = getLine(sr)
                    rw_hypthrI(counter) = line(1)

                    line = getLine(sr)
                    rw_zaapAvailableI(counter) = line(1)

                    line = getLine(sr)
                    rw_zaapCpuDescrI(counter) = line(1)

                    line = getLine(sr)
                    rw_zaapCpuSpeedI(counter) = Double.Parse(line(1), USCultureInfo)

                    line = getLine(sr)
                    rw_zaapNumCpuI(counter) = Integer.Parse(line(1), USCultureInfo)


                    line = getLine(sr)
                    rw_ziipAvailableI(counter) = line(1)

                    line = getLine(sr)
                    rw_ziipCpuDescrI(counter) = line(1)

                    line = getLine(sr)
                    rw_ziipCpuSpeedI(counter) = Double.Parse(line(1), USCultureInfo)

                    line = getLine(sr)
                    rw_ziipNumCpuI(counter) = Integer.Parse(line(1), USCultureInfo)

                    line = getLine(sr)
                    rw_zaapOnZiipI(counter) = line(1)

                Next

                ' should have read all the processor data at this point.

                'Declare the LPAR counters
                ReDim rw_numberOfCPLparsI(0 To rw_numProcessorsI - 1)
                ReDim rw_numberOfZaapLparsI(0 To rw_numProcessorsI - 1)
                ReDim rw_numberOfZiipLparsI(0 To rw_numProcessorsI - 1)

                ' Declare the first dimensions of the Lpar Data Item
                ReDim cpLparName(0 To rw_numProcessorsI - 1)
                ReDim cpLparLcp(0 To rw_numProcessorsI - 1)
                ReDim cpLparWeight(0 To rw_numProcessorsI - 1)
                ReDim cpLparCap(0 To rw_numProcessorsI - 1)

                ReDim zaapLparName(0 To rw_numProcessorsI - 1)
                ReDim zaapLparLcp(0 To rw_numProcessorsI - 1)
                ReDim zaapLparWeight(0 To rw_numProcessorsI - 1)
                ReDim zaapLparCap(0 To rw_numProcessorsI - 1)
                ReDim zaapLparHp(0 To rw_numProcessorsI - 1)

                ReDim ziipLparName(0 To rw_numProcessorsI - 1)
                ReDim ziipLparLcp(0 To rw_numProcessorsI - 1)
                ReDim ziipLparWeight(0 To rw_numProcessorsI - 1)
                ReDim ziipLparCap(0 To rw_numProcessorsI - 1)
                ReDim ziipLparHp(0 To rw_numProcessorsI - 1)

                rwError = False

                ' start looping through the LPARs for each processor
                For counter = 0 To rw_numProcessorsI - 1

                    ' get the number of lpars for the first track
                    line = getLine(sr)
                    ' Only the CP count label is checked; the zaap and ziip count lines that
                    ' follow are taken by position. On a mismatch this one line is consumed and
                    ' rwError is set. That processor's inner arrays stay Nothing, and the next
                    ' processor starts reading from the following line.
                    If line(0) = "Number of Gen CP LPARs" Then
                        ' process each cp lpar
                        rw_numberOfCPLparsI(counter) = Integer.Parse(line(1), USCultureInfo)
                        ' Define the Arrays for the Cuurent Lpars
                        ReDim cpLparName(counter)(0 To rw_numberOfCPLparsI(counter) - 1)
                        ' A count of 0 gives ReDim the range 0 To -1, which makes an empty array.
                        ' The loop below is then skipped, and no LPAR lines are read for that
                        ' type.
                        ReDim cpLparLcp(counter)(0 To rw_numberOfCPLparsI(counter) - 1)
                        ReDim cpLparWeight(counter)(0 To rw_numberOfCPLparsI(counter) - 1)
                        ReDim cpLparCap(counter)(0 To rw_numberOfCPLparsI(counter) - 1)

                        ' Now process the Lpars
                        For cpLparCount = 0 To rw_numberOfCPLparsI(counter) - 1

                            line = getLine(sr)
                            ' LPAR lines carry no label. Field 0 is the LPAR name, followed by
                            ' Lcp, weight and cap, four fields in all. A line with fewer fields
                            ' throws IndexOutOfRangeException.
                            cpLparName(counter)(cpLparCount) = line(0)
                            cpLparLcp(counter)(cpLparCount) = Double.Parse(line(1), USCultureInfo)
                            cpLparWeight(counter)(cpLparCount) = Double.Parse(line(2), USCultureInfo)
                            cpLparCap(counter)(cpLparCount) = line(3)
                        Next

                        ' process the number of Zaap lpars on the the current Processor
                        line = getLine(sr)
                        ' A processor with 2 CP, 1 zaap and 0 ziip LPARs uses 3 count lines plus 3
                        ' LPAR lines, 6 lines in all. One such processor makes the section 1 + 13
                        ' + 6 = 20 lines.
                        rw_numberOfZaapLparsI(counter) = Integer.Parse(line(1), USCultureInfo)
                        ' Define the Arrays for the Cuurent Lpars
                        ReDim zaapLparName(counter)(0 To rw_numberOfZaapLparsI(counter) - 1)
                        ReDim zaapLparLcp(counter)(0 To rw_numberOfZaapLparsI(counter) - 1)
                        ReDim zaapLparWeight(counter)(0 To rw_numberOfZaapLparsI(counter) - 1)
                        ReDim zaapLparCap(counter)(0 To rw_numberOfZaapLparsI(counter) - 1)
                        ReDim zaapLparHp(counter)(0 To rw_numberOfZaapLparsI(counter) - 1)

                        ' Now process the Lpars
                        For zaapLparCount = 0 To rw_numberOfZaapLparsI(counter) - 1

                            line = getLine(sr)
                            zaapLparName(counter)(zaapLparCount) = line(0)
                            zaapLparLcp(counter)(zaapLparCount) = Double.Parse(line(1), USCultureInfo)
                            zaapLparWeight(counter)(zaapLparCount) = Double.Parse(line(2), USCultureInfo)
                            zaapLparCap(counter)(zaapLparCount) = line(3)
                            ' Zaap and ziip LPAR lines add Hp as a fifth field.
                            zaapLparHp(counter)(zaapLparCount) = line(4)

                        Next

                        ' process the number of ziip lpars on the current processor
                        line = getLine(sr)
                        rw_numberOfZiipLparsI(counter) = Integer.Parse(line(1), USCultureInfo)
                        ' Define the arrays for the Ziip Lpars
                        ReDim ziipLparName(counter)(0 To rw_numberOfZiipLparsI(counter) - 1)
                        ReDim ziipLparLcp(counter)(0 To rw_numberOfZiipLparsI(counter) - 1)
                        ReDim ziipLparWeight(counter)(0 To rw_numberOfZiipLparsI(counter) - 1)
                        ReDim ziipLparCap(counter)(0 To rw_numberOfZiipLparsI(counter) - 1)
                        ReDim ziipLparHp(counter)(0 To rw_numberOfZiipLparsI(counter) - 1)

                        ' Now process the Ziip Lpars
                        For ziipLparCount = 0 To rw_numberOfZiipLparsI(counter) - 1

                            line = getLine(sr)
                            ziipLparName(counter)(ziipLparCount) = line(0)
                            ziipLparLcp(counter)(ziipLparCount) = Double.Parse(line(1), USCultureInfo)
                            ziipLparWeight(counter)(ziipLparCount) = Double.Parse(line(2), USCultureInfo)
                            ziipLparCap(counter)(ziipLparCount) = line(3)
                            ziipLparHp(counter)(ziipLparCount) = line(4)
                        Next

                    Else
                        ' we have a problem with the LoadIn and need to abort the entire section
                        rwError = True
                    End If

                Next

                ' populate the properties for the Lpar Data arrays for each processor
                rw_cpLparNameI = cpLparName
                ' This copy also runs when rwError is set. After a label mismatch the properties
                ' then expose arrays that hold Nothing at the failed processor's index, while
                ' rwValid stays False.
                rw_cpLparLcpI = cpLparLcp
                rw_cpLparWeightI = cpLparWeight
                rw_cpLparCapI = cpLparCap

                rw_zaapLparNameI = zaapLparName
                rw_zaapLparLcpI = zaapLparLcp
                rw_zaapLparWeightI = zaapLparWeight
                rw_zaapLparCapI = zaapLparCap
                rw_zaapLparHpI = zaapLparHp

                rw_ziipLparNameI = ziipLparName
                rw_ziipLparLcpI = ziipLparLcp
                rw_ziipLparWeightI = ziipLparWeight
                rw_ziipLparCapI = ziipLparCap
                rw_ziipLparHpI = ziipLparHp

                ' As a final check within the section gating function, The section should only be considered
                ' valid if all of the items are read into the arrays and do not contain any bad inputs from spreadsheet
                ' is all the lpardata read in is good, there is no error True from above.

                If Not rwError Then
                    rwValidI = True
                End If

            End If
        End If
    End Function

    ''' <summary>
    ''' Process the Multi-Image Run Wizzard Section
    ''' </summary>
    ''' <param name="sr">StreamReader from which to take values</param>
    ''' <returns>Boolean (always False)</returns>
    ''' The Multi-Image Run Wizard places all parameters for machine configuration in the "<Multi Image Run Wizard"
    ''' Section.
    ''' The use of the miValidI variable is as for the RunWizard Section

    Private Function processMIRWizard(ByVal sr As StreamReader) As Boolean

        Dim line() As String
        Dim processorCounter As Integer
        Dim cycleCounter As Integer

        miValidI = False

        ' miValidI was cleared just before this read, for the same reason as in the Run Wizard
        ' section.
        line = getLine(sr)

        Dim cpLparCount As Integer
        Dim zaapLparCount As Integer
        Dim ziipLparCount As Integer
        Dim miError As Boolean

        Dim cpLparName()() As String
        Dim cpLparLcp()() As Double
        Dim cpLparWeight()() As Double
        Dim cpLparMips()() As Double
        Dim cpLparCap()() As String

        Dim zaapLparName()() As String
        Dim zaapLparLcp()() As Double
        Dim zaapLparWeight()() As Double
        Dim zaapLparMips()() As Double
        Dim zaapLparCap()() As String
        Dim zaapLparHp()() As String

        Dim ziipLparName()() As String
        Dim ziipLparLcp()() As Double
        Dim ziipLparWeight()() As Double
        Dim ziipLparMips()() As Double
        Dim ziipLparCap()() As String
        Dim ziipLparHp()() As String

        If line(0) = "Number of Images (2-10)" Then
            mi_numImagesI = Integer.Parse(line(1), USCultureInfo)
            ' A count outside 2 to 10 skips only the image lines. The count is still stored,
            ' mi_imagesFiles keeps what it held before, and reading goes on with the processor
            ' header. The section's valid flag never depends on the image count.
            If mi_numImagesI > 1 And mi_numImagesI < 11 Then

                ReDim mi_imageFilesI(0 To mi_numImagesI - 1)

                For cycleCounter = 0 To mi_numImagesI - 1
                    line = getLine(sr)
                    ' There is one line per image, the file name is in field 1, and its label is
                    ' not checked.
                    mi_imageFilesI(cycleCounter) = line(1)
                Next
            End If

            line = getLine(sr)
            ' get the number of processors in each image configuration
            If line(0) = "Number of Processors (1 to 8)" Then
                ' The count follows the same rules as the Run Wizard count. It is stored before
                ' the 1 to 8 check, and a value out of range reads nothing more.
                mi_numProcessorsI = Integer.Parse(line(1), USCultureInfo)

                If mi_numProcessorsI > 0 And mi_numProcessorsI < 9 Then

                    ' Dimension Arrays

                    ReDim mi_cpuDescrI(0 To mi_numProcessorsI - 1)
                    ReDim mi_cpuSpeedI(0 To mi_numProcessorsI - 1)
                    ReDim mi_numCpusI(0 To mi_numProcessorsI - 1)
                    ReDim mi_hypthrI(0 To mi_numProcessorsI - 1)

                    ReDim mi_zaapAvailableI(0 To mi_numProcessorsI - 1)
                    ReDim mi_zaapCpuDescrI(0 To mi_numProcessorsI - 1)
                    ReDim mi_zaapCpuSpeedI(0 To mi_numProcessorsI - 1)
                    ReDim mi_zaapNumCpuI(0 To mi_numProcessorsI - 1)

                    ReDim mi_ziipAvailableI(0 To mi_numProcessorsI - 1)
                    ReDim mi_ziipCpuDescrI(0 To mi_numProcessorsI - 1)
                    ReDim mi_ziipCpuSpeedI(0 To mi_numProcessorsI - 1)
                    ReDim mi_ziipNumCpuI(0 To mi_numProcessorsI - 1)
                    ReDim mi_zaapOnZiipI(0 To mi_numProcessorsI - 1)

                    ' process the processor inputs
                    For cycleCounter = 0 To mi_numProcessorsI - 1

                        ' Each processor takes the same 13-line layout as in the Run Wizard
                        ' section, with labels unchecked.
                        line = getLine(sr)
                        mi_cpuDescrI(cycleCounter) = line(1)

                        line = getLine(sr)
                        mi_cpuSpeedI(cycleCounter) = Double.Parse(line(1), USCultureInfo)

                        line = getLine(sr)
                        mi_numCpusI(cycleCounter) = Integer.Parse(line(1), USCultureInfo)

                        line = getLine(sr)
                        mi_hypthrI(cycleCounter) = line(1)

                        line = getLine(sr)
                        mi_zaapAvailableI(cycleCounter) = line(1)

                        line = getLine(sr)
                        mi_zaapCpuDescrI(cycleCounter) = line(1)

                        line = getLine(sr)
                        mi_zaapCpuSpeedI(cycleCounter) = Double.Parse(line(1), USCultureInfo)

                        line = getLine(sr)
                        mi_zaapNumCpuI(cycleCounter) = Integer.Parse(line(1), USCultureInfo)

                        line = getLine(sr)
                        mi_ziipAvailableI(cycleCounter) = line(1)

                        line = getLine(sr)
                        mi_ziipCpuDescrI(cycleCounter) = line(1)

                        line = getLine(sr)
                        mi_ziipCpuSpeedI(cycleCounter) = Double.Parse(line(1), USCultureInfo)

                        line = getLine(sr)
                        mi_ziipNumCpuI(cycleCounter) = Integer.Parse(line(1), USCultureInfo)

                        line = getLine(sr)
                        mi_zaapOnZiipI(cycleCounter) = line(1)

                    Next

                    ReDim mi_numberOfCPLparsI(0 To mi_numProcessorsI - 1)
                    ReDim mi_numberOfZaapLparsI(0 To mi_numProcessorsI - 1)
                    ReDim mi_numberOfZiipLparsI(0 To mi_numProcessorsI - 1)

                    ReDim cpLparName(0 To mi_numProcessorsI - 1)
                    ReDim cpLparLcp(0 To mi_numProcessorsI - 1)
                    ReDim cpLparWeight(0 To mi_numProcessorsI - 1)
                    ReDim cpLparMips(0 To mi_numProcessorsI - 1)
                    ReDim cpLparCap(0 To mi_numProcessorsI - 1)

                    ReDim zaapLparName(0 To mi_numProcessorsI - 1)
                    ReDim zaapLparLcp(0 To mi_numProcessorsI - 1)
                    ReDim zaapLparWeight(0 To mi_numProcessorsI - 1)
                    ReDim zaapLparMips(0 To mi_numProcessorsI - 1)
                    ReDim zaapLparCap(0 To mi_numProcessorsI - 1)
                    ReDim zaapLparHp(0 To mi_numProcessorsI - 1)

                    ReDim ziipLparName(0 To mi_numProcessorsI - 1)
                    ReDim ziipLparLcp(0 To mi_numProcessorsI - 1)
                    ReDim ziipLparWeight(0 To mi_numProcessorsI - 1)
                    ReDim ziipLparMips(0 To mi_numProcessorsI - 1)
                    ReDim ziipLparCap(0 To mi_numProcessorsI - 1)
                    ReDim ziipLparHp(0 To mi_numProcessorsI - 1)

                    miError = False

                    ' start looping through the InterfaceImage Lpars
                    For processorCounter = 0 To mi_numProcessorsI - 1

                        ' get the number of lpars for the first track
                        line = getLine(sr)
                        ' Only the CP count label is checked. A mismatch consumes this one line,
                        ' sets miError, and leaves that processor's inner arrays as Nothing.
                        If line(0) = "Number of Gen CP LPARs" Then
                            ' process each cp lpar
                            mi_numberOfCPLparsI(processorCounter) = Integer.Parse(line(1), USCultureInfo)
                            ' Define the Arrays for the Cuurent Lpars
                            ReDim cpLparName(processorCounter)(0 To mi_numberOfCPLparsI(processorCounter) - 1)
                            ReDim cpLparLcp(processorCounter)(0 To mi_numberOfCPLparsI(processorCounter) - 1)
                            ReDim cpLparWeight(processorCounter)(0 To mi_numberOfCPLparsI(processorCounter) - 1)
                            ReDim cpLparMips(processorCounter)(0 To mi_numberOfCPLparsI(processorCounter) - 1)
                            ReDim cpLparCap(processorCounter)(0 To mi_numberOfCPLparsI(processorCounter) - 1)


                            ' Now process the Lpars
                            For cpLparCount = 0 To mi_numberOfCPLparsI(processorCounter) - 1

                                line = getLine(sr)
                                ' Multi-Image CP LPAR lines have five fields: name, Lcp, weight,
                                ' Mips and cap. Zaap and ziip lines add Hp as a sixth, so each is
                                ' one field wider than its Run Wizard equivalent.
                                cpLparName(processorCounter)(cpLparCount) = line(0)
                                cpLparLcp(processorCounter)(cpLparCount) = Double.Parse(line(1), USCultureInfo)
                                cpLparWeight(processorCounter)(cpLparCount) = Double.Parse(line(2), USCultureInfo)
                                cpLparMips(processorCounter)(cpLparCount) = Double.Parse(line(3), USCultureInfo)
                                cpLparCap(processorCounter)(cpLparCount) = line(4)
                            Next

                            ' process the number of Zaap lpars on the the current Processor
                            line = getLine(sr)
                            mi_numberOfZaapLparsI(processorCounter) = Integer.Parse(line(1), USCultureInfo)
                            ' Define the Arrays for the Cuurent Lpars
                            ReDim zaapLparName(processorCounter)(0 To mi_numberOfZaapLparsI(processorCounter) - 1)
                            ReDim zaapLparLcp(processorCounter)(0 To mi_numberOfZaapLparsI(processorCounter) - 1)
                            ReDim zaapLparWeight(processorCounter)(0 To mi_numberOfZaapLparsI(processorCounter) - 1)
                            ReDim zaapLparMips(processorCounter)(0 To mi_numberOfZaapLparsI(processorCounter) - 1)
                            ReDim zaapLparCap(processorCounter)(0 To mi_numberOfZaapLparsI(processorCounter) - 1)
                            ReDim zaapLparHp(processorCounter)(0 To mi_numberOfZaapLparsI(processorCounter) - 1)

                            ' Now process the Lpars
                            For zaapLparCount = 0 To mi_numberOfZaapLparsI(processorCounter) - 1

                                line = getLine(sr)
                                zaapLparName(processorCounter)(zaapLparCount) = line(0)
                                zaapLparLcp(processorCounter)(zaapLparCount) = Double.Parse(line(1), USCultureInfo)
                                zaapLparWeight(processorCounter)(zaapLparCount) = Double.Parse(line(2), USCultureInfo)
                                zaapLparMips(processorCounter)(zaapLparCount) = Double.Parse(line(3), USCultureInfo)
                                zaapLparCap(processorCounter)(zaapLparCount) = line(4)
                                zaapLparHp(processorCounter)(zaapLparCount) = line(5)

                            Next

                            ' process the number of ziip lpars on the current processor
                            line = getLine(sr)
                            mi_numberOfZiipLparsI(processorCounter) = Integer.Parse(line(1), USCultureInfo)
                            ' Define the arrays for the Ziip Lpars
                            ReDim ziipLparName(processorCounter)(0 To mi_numberOfZiipLparsI(processorCounter) - 1)
                            ReDim ziipLparLcp(processorCounter)(0 To mi_numberOfZiipLparsI(processorCounter) - 1)
                            ReDim ziipLparWeight(processorCounter)(0 To mi_numberOfZiipLparsI(processorCounter) - 1)
                            ReDim ziipLparMips(processorCounter)(0 To mi_numberOfZiipLparsI(processorCounter) - 1)
                            ReDim ziipLparCap(processorCounter)(0 To mi_numberOfZiipLparsI(processorCounter) - 1)
                            ReDim ziipLparHp(processorCounter)(0 To mi_numberOfZiipLparsI(processorCounter) - 1)

                            ' Now process the Ziip Lpars
                            For ziipLparCount = 0 To mi_numberOfZiipLparsI(processorCounter) - 1

                                line = getLine(sr)
                                ziipLparName(processorCounter)(ziipLparCount) = line(0)
                                ziipLparLcp(processorCounter)(ziipLparCount) = Double.Parse(line(1), USCultureInfo)
                                ziipLparWeight(processorCounter)(ziipLparCount) = Double.Parse(line(2), USCultureInfo)
                                ziipLparMips(processorCounter)(ziipLparCount) = Double.Parse(line(3), USCultureInfo)
                                ziipLparCap(processorCounter)(ziipLparCount) = line(4)
                                ziipLparHp(processorCounter)(ziipLparCount) = line(5)

                            Next

                        Else
                            miError = True
                        End If

                    Next

                    ' Set derived properties value to stored data values
                    mi_cpLparNameI = cpLparName
                    ' These assignments publish the locals as a group and also run when miError is
                    ' set. A failed processor then shows as Nothing in these arrays while miValid
                    ' stays False.
                    mi_cpLparLcpI = cpLparLcp
                    mi_cpLparWeightI = cpLparWeight
                    mi_cpLparMipsI = cpLparMips
                    mi_cpLparCapI = cpLparCap

                    mi_zaapLparNameI = zaapLparName
                    mi_zaapLparLcpI = zaapLparLcp
                    mi_zaapLparWeightI = zaapLparWeight
                    mi_zaapLparMipsI = zaapLparMips
                    mi_zaapLparCapI = zaapLparCap
                    mi_zaapLparHpI = zaapLparHp

                    mi_ziipLparNameI = ziipLparName
                    mi_ziipLparLcpI = ziipLparLcp
                    mi_ziipLparWeightI = ziipLparWeight
                    mi_ziipLparMipsI = ziipLparMips
                    mi_ziipLparCapI = ziipLparCap
                    mi_ziipLparHpI = ziipLparHp

                    ' As a final check within the section gating function, The section should only be considered
                    ' valid if all of the items are read into the arrays and do not contain any bad inputs from spreadsheet

                    If Not miError Then
                        miValidI = True
                    End If

                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Read a line from the file and remove quotes and set to array
    ''' </summary>
    ''' <param name="sr">StreamReader</param>
    ''' <returns>String array containing the line values</returns>
    ''' <remarks></remarks>
    Private Function getLine(ByRef sr As StreamReader) As String()

        ' Separate the data with commas
        ' Remove the quotes from text strings
        ' reads one full line 

        Dim fileLine As String = sr.ReadLine()  ' Read the needed line
        ' getLine reads exactly one line per call. Handlers rely on that count to stay aligned
        ' with the file layout.
        Dim line As String = fileLine
        Dim lineValue() As String
        ' Fields are split on every comma with no regard for quotes, so a quoted value that
        ' contains a comma becomes two tokens and moves every later field up one index. At end of
        ' file ReadLine returns Nothing, so Split throws a NullReferenceException, which stops the
        ' read of the whole file in process.
        lineValue = line.Split(","c)

        lineValue = removeQuotes(lineValue) ' Remove any leading or trailing spaces 
        Return lineValue                    ' Do not need to handle leading or trailing commas

    End Function

    ''' <summary>
    ''' Remove Quotes from tokens
    ''' </summary>
    ''' <param name="line">String array to be norized</param>
    ''' <returns>Normalized array</returns>
    ''' removes end-of-line and begining spaces and removes end quotes
    ''' does not remove characters from middle of text string
    Private Function removeQuotes(ByVal line() As String) As String()

        Dim counter As Integer

        ' The array passed in is changed in place, and that same array is returned.
        For counter = 0 To UBound(line)
            ' removed any leading of trailing spaces from end of strings
            line(counter) = line(counter).Trim()
            ' Quotes come off only when the trimmed token both starts and ends with one, and only
            ' one quote from each end. For example, ` "12.5" ` becomes `12.5` and `"a"b"` becomes
            ' `a"b`. A token that is a lone quote passes both tests with length 1, so Substring(1,
            ' -1) throws and the read of the file stops.
            If line(counter).StartsWith("""") And line(counter).EndsWith("""") Then
                line(counter) = line(counter).Substring(1, line(counter).Length - 2)
            End If
        Next

        Return line
    End Function

End Class
