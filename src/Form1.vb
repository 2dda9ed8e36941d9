' Declares the native routines in bridge2.dll that this form calls to evaluate a job sequence
' under uncertain processing times. They fall into three groups: direct calculations from per-job
' mu and sigma2, mixture approximations that add a P argument and a count g, and sampling versions
' driven by a dist code, two argument sets and a run count nRun. Every routine starts the same
' way: E and V are passed by reference so the native code can write into them, followed by the job
' count n and the sequence. The fitters that build a g-point mixture from a distribution or from
' empirical values sit alongside them. MarkNumber appends a numbered label to OutputBox and
' advances the shared serialNumber counter.
Imports System.Math, System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only mu and sigma2 follow the sequence here. Every ByRef Double or Integer argument reaches
    ''' the native side as an address, so passing the first element of an array hands over that
    ''' array's address. n travels by value, so the call cannot change it.
    ''' </summary>
    Declare Function call_totalct Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double) As Integer
    ''' <summary>
    ''' Same as call_totalct plus a weight argument after sigma2. Because mu, sigma2 and weight are
    ''' all ByRef Double, passing them in the wrong order still compiles without complaint.
    ''' </summary>
    Declare Function call_totalwct Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double, ByRef weight As Double) As Integer
    ''' <summary>
    ''' Unlike its neighbours, this takes a single lambda argument in place of mu and sigma2. r is a
    ''' plain Double passed by value, so the native code reads it but cannot write it back.
    ''' </summary>
    Declare Function call_totalwdct_exp Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef lambda As Double, ByRef weight As Double, ByVal r As Double) As Integer
    ''' <summary>
    ''' Counterpart of call_totalwdct_exp that takes mu and sigma2 where that one takes lambda;
    ''' weight and r follow in the same order.
    ''' </summary>
    Declare Function call_totalwdct_nor Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double, ByRef weight As Double, ByVal r As Double) As Integer
    ''' <summary>
    ''' call_maxl through call_totaltardyjobs have identical parameter lists, with due after sigma2,
    ''' so calling the wrong name still compiles and runs.
    ''' </summary>
    Declare Function call_maxl Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double, ByRef due As Double) As Integer
    Declare Function call_meanl Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double, ByRef due As Double) As Integer
    Declare Function call_totaltardiness Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double, ByRef due As Double) As Integer
    Declare Function call_totaltardyjobs Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double, ByRef due As Double) As Integer
    ''' <summary>
    ''' The two weighted calls put weight before due; keep this order when moving arguments between
    ''' them and the unweighted calls above.
    ''' </summary>
    Declare Function call_totalweightedtardiness Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double, ByRef weight As Double, ByRef due As Double) As Integer
    Declare Function call_totalweightedtardyjobs Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double, ByRef weight As Double, ByRef due As Double) As Integer

    'Mixture-approx computation of general criteria
    Declare Function call_mix_maxl Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef due As Double, ByRef Mu As Double, ByRef Sigma2 As Double, ByRef P As Double, ByVal g As Integer) As Integer
    ''' <summary>
    ''' The mixture calls place due before Mu, the reverse of the plain calls above, and end with g
    ''' by value. P is passed by reference in the same way as Mu and Sigma2.
    ''' </summary>
    Declare Function call_mix_totaltardiness Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef due As Double, ByRef Mu As Double, ByRef Sigma2 As Double, ByRef P As Double, ByVal g As Integer) As Integer
    Declare Function call_mix_totaltardyjobs Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef due As Double, ByRef Mu As Double, ByRef Sigma2 As Double, ByRef P As Double, ByVal g As Integer) As Integer
    ''' <summary>
    ''' In the weighted mixture calls weight comes first, then due, then Mu, Sigma2 and P. This
    ''' order differs from both the plain weighted calls and the unweighted mixture calls.
    ''' </summary>
    Declare Function call_mix_totalweightedtardiness Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef weight As Double, ByRef due As Double, ByRef Mu As Double, ByRef Sigma2 As Double, ByRef P As Double, ByVal g As Integer) As Integer
    Declare Function call_mix_totalweightedtardyjobs Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef weight As Double, ByRef due As Double, ByRef Mu As Double, ByRef Sigma2 As Double, ByRef P As Double, ByVal g As Integer) As Integer

    'Sampling-based computation of general criteria
    Declare Function call_sim_maxl_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef due As Double, ByVal nRun As Integer, ByRef dist As Integer, ByRef Arg1 As Double, ByRef Arg2 As Double, ByRef id As Double, ByRef IdValProb As Double, ByVal l As Integer) As Integer
    ''' <summary>
    ''' The sampling calls drop mu and sigma2 and take nRun and l by value, plus dist, Arg1, Arg2,
    ''' id and IdValProb by reference. Apart from seq, dist is the only Integer passed by reference,
    ''' so it needs an Integer slot, not a Double.
    ''' </summary>
    Declare Function call_sim_totaltardiness_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef due As Double, ByVal nRun As Integer, ByRef dist As Integer, ByRef Arg1 As Double, ByRef Arg2 As Double, ByRef id As Double, ByRef IdValProb As Double, ByVal l As Integer) As Integer
    Declare Function call_sim_totaltardyjobs_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef due As Double, ByVal nRun As Integer, ByRef dist As Integer, ByRef Arg1 As Double, ByRef Arg2 As Double, ByRef id As Double, ByRef IdValProb As Double, ByVal l As Integer) As Integer
    ''' <summary>
    ''' As in the mixture group, the weighted sampling calls insert weight just before due. nRun,
    ''' dist and the later sampling arguments keep their positions relative to due.
    ''' </summary>
    Declare Function call_sim_totalweightedtardiness_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef weight As Double, ByRef due As Double, ByVal nRun As Integer, ByRef dist As Integer, ByRef Arg1 As Double, ByRef Arg2 As Double, ByRef id As Double, ByRef IdValProb As Double, ByVal l As Integer) As Integer
    Declare Function call_sim_totalweightedtardyjobs_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByRef seq As Integer, ByRef weight As Double, ByRef due As Double, ByVal nRun As Integer, ByRef dist As Integer, ByRef Arg1 As Double, ByRef Arg2 As Double, ByRef id As Double, ByRef IdValProb As Double, ByVal l As Integer) As Integer

    'Job-shop makespan
    Declare Function call_js_makespan2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByVal m As Integer, ByRef jseq As Integer, ByRef mseq As Integer, ByRef mu As Double, ByRef sigma2 As Double) As Integer
    'Job-shop makespan - mixture approx
    Declare Function call_mix_js_makespan_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByVal m As Integer, ByRef jseq As Integer, ByRef mseq As Integer, ByRef Mu As Double, ByRef Sigma2 As Double, ByRef P As Double, ByVal g As Integer, ByVal cU As Integer) As Integer
    'Job-shop makespan - simulation
    Declare Function call_sim_js_makespan_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByVal m As Integer, ByRef jseq As Integer, ByRef mseq As Integer, ByVal nRun As Integer, ByRef dist As Integer, ByRef Arg1 As Double, ByRef Arg2 As Double, ByRef id As Double, ByRef IdValProb As Double, ByVal l As Integer) As Integer

    'Flow-shop makespan
    Declare Function call_fs_makespan Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByVal m As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double) As Integer
    'Flow-shop makespan - mixture approx
    Declare Function call_mix_fs_makespan_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByVal m As Integer, ByRef seq As Integer, ByRef Mu As Double, ByRef Sigma2 As Double, ByRef P As Double, ByVal g As Integer, ByVal cU As Integer) As Integer
    'Flow-shop makespan - simulation
    Declare Function call_sim_fs_makespan_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByVal m As Integer, ByRef seq As Integer, ByVal nRun As Integer, ByRef dist As Integer, ByRef Arg1 As Double, ByRef Arg2 As Double, ByRef id As Double, ByRef IdValProb As Double, ByVal l As Integer) As Integer

    'Parallel-machine makespan
    Declare Function call_pm_makespan Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByVal m As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double) As Integer
    'Parallel-machine total flowtime
    Declare Function call_pm_totalct Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByVal m As Integer, ByRef seq As Integer, ByRef mu As Double, ByRef sigma2 As Double) As Integer
    'Parallel-machine makespan - mixture approx
    Declare Function call_mix_pm_makespan_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByVal m As Integer, ByRef seq As Integer, ByRef Mu As Double, ByRef Sigma2 As Double, ByRef P As Double, ByVal g As Integer) As Integer
    'Parallel-machine makespan - simulation
    Declare Function call_sim_pm_makespan_wrapper2 Lib "bridge2.dll" (ByRef E As Double, ByRef V As Double, ByVal n As Integer, ByVal m As Integer, ByRef seq As Integer, ByVal nRun As Integer, ByRef dist As Integer, ByRef Arg1 As Double, ByRef Arg2 As Double, ByRef id As Double, ByRef IdValProb As Double, ByVal l As Integer) As Integer

    'Given the true distribution, fit a g-point approximation (Mu, Sigma2, P)
    Declare Function call_getMixture2 Lib "bridge2.dll" (ByRef Mu As Double, ByRef Sigma2 As Double, ByRef P As Double, ByVal dist As Integer, ByVal Arg1 As Double, ByVal p5 As Double, ByVal g As Integer) As Integer
    'Given the empirical distribution of (vals, probs), fit a g-point approximation (Mu, Sigma2, P)
    Declare Function call_getMixtureEmpirical Lib "bridge2.dll" (ByRef Mu As Double, ByRef Sigma2 As Double, ByRef P As Double, ByVal g As Integer, ByVal len As Integer, ByRef vals As Double, ByRef probs As Double) As Integer

    Dim reSeq_FlowShop As DataTable
    Dim reSeq_row As DataGridViewRow

    Dim colorOffset As Integer
    Dim colors As New Generic.List(Of Integer)
    ''' <summary>
    ''' Starts at the Integer default of zero and is changed only by MarkNumber here. The first
    ''' label written is therefore (1), the second (2), and so on for the life of the form.
    ''' </summary>
    Dim serialNumber As Integer

    Dim updateBack As Boolean

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MachineDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MachineDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Numbers the result that follows in the output box.
    ''' </summary>
    Private Sub MarkNumber()
        ' Incrementing before writing makes the label show the new count; with serialNumber at 2,
        ' this writes (3) and leaves the counter at 3.
        serialNumber += 1
        ' The & operator turns the Integer into text, and the trailing vbCrLf puts whatever is
        ' appended next on its own line below the label. Text += rebuilds the whole box content on
        ' every call.
        OutputBox.Text += "(" & serialNumber & ")" & vbCrLf
    End Sub

End Class
