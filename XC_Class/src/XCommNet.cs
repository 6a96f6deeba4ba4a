/*
 * Hosts an ActiveX communication control, AxXComm1, inside a small Windows Forms user control next
 * to a picture and a caption label, and exposes it to .NET code. ConnectSRV and ConnectWS forward
 * straight to the hosted control and return its bool result. The AxXComm1 property setter attaches
 * AxXComm1_XCommRX to the hosted control's XCommRX event, and InitializeComponent assigns that
 * property, so the handler is attached from construction on. The class declares 71 public events,
 * each backed by a private delegate field that add and remove accessors update under a lock on the
 * instance, plus nested sealed EventArgs classes that copy their constructor arguments into public
 * fields. The constructor hooks Resize before InitializeComponent runs, so the designer size is
 * replaced at once by a fixed 149 by 57.
 */
using System;
using System.Collections;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace XC_Class
{
    [ProgId("XCommNet_NET.XCommNet")]
    public partial class XCommNet : UserControl
    {
        /// <summary>
        /// As a field this starts null, and Dispose touches it only when it is non-null, so an
        /// instance where nothing assigned it still disposes without a NullReferenceException.
        /// </summary>
        private IContainer components;

        /// <summary>
        /// Backing field for PictureBox1; the AccessedThroughProperty attribute names the property
        /// that owns it, and code should assign through that property so its synchronized setter
        /// runs.
        /// </summary>
        [AccessedThroughProperty("PictureBox1")]
        private PictureBox _PictureBox1;

        /// <summary>
        /// Backing field for XC_Lab; reads and writes go through the XC_Lab property, whose setter
        /// takes the instance lock before storing.
        /// </summary>
        [AccessedThroughProperty("XC_Lab")]
        private Label _XC_Lab;

        /// <summary>
        /// Backing field for AxXComm1. Assigning _AxXComm1 directly skips the property setter,
        /// which would leave XCommRX attached to the old control and never attached to the new one,
        /// so every replacement must go through AxXComm1.
        /// </summary>
        [AccessedThroughProperty("AxXComm1")]
        private AxXC_NET.AxXComm _AxXComm1;

        /// <summary>
        /// Two-dimensional array of Counter values; as a field it is null until allocated, and once
        /// allocated every element starts with all three decimal fields at 0, because Counter is a
        /// struct and array elements are zero-initialised.
        /// </summary>
        private Counter[,] Contatori;
        /// <summary>
        /// Backing delegate fields for the 71 public events below, one per event in the same order.
        /// Each is null while nobody is subscribed and becomes null again when the last handler is
        /// removed, so code that raises an event must test for null, on a local copy taken once,
        /// because a remove on another thread can null the field between the test and the call.
        /// </summary>
        private XServerFaultEventHandler XServerFaultEvent;
        private StatusTermoregEventHandler StatusTermoregEvent;
        private StatusTermoregBEventHandler StatusTermoregBEvent;
        private HPStatusEventHandler HPStatusEvent;
        private StatusTermoregHPEventHandler StatusTermoregHPEvent;
        private MonitorTermoHPEventHandler MonitorTermoHPEvent;
        private RHumidityHPEventHandler RHumidityHPEvent;
        private ReadAutoEstInvHPEventHandler ReadAutoEstInvHPEvent;
        private HPReadChronoEventHandler HPReadChronoEvent;
        private HPReadLogCardEventHandler HPReadLogCardEvent;
        private InCardEventHandler InCardEvent;
        private OutCardEventHandler OutCardEvent;
        private InCardBEventHandler InCardBEvent;
        private OutCardBEventHandler OutCardBEvent;
        private HighMaintRegAEventHandler HighMaintRegAEvent;
        private HighMaintRegBEventHandler HighMaintRegBEvent;
        private ReadConfigTermoEventHandler ReadConfigTermoEvent;
        private ReadConfigTermoBEventHandler ReadConfigTermoBEvent;
        private ReaderModeEventHandler ReaderModeEvent;
        private ReaderModeFaultOnLineEventHandler ReaderModeFaultOnLineEvent;
        private ReaderLightDimmerEventHandler ReaderLightDimmerEvent;
        private CardPresentEventHandler CardPresentEvent;
        private CardReadErrorEventHandler CardReadErrorEvent;
        private CardPasswordErrorEventHandler CardPasswordErrorEvent;
        private CardCodeIErrorEventHandler CardCodeIErrorEvent;
        private ReaderPasswordErrorEventHandler ReaderPasswordErrorEvent;
        private ReadCardEventHandler ReadCardEvent;
        private CardErrorEventHandler CardErrorEvent;
        private ReadAutoEstInvEventHandler ReadAutoEstInvEvent;
        private ReadAutoEstInvBEventHandler ReadAutoEstInvBEvent;
        private DSPSwitchStatusEventHandler DSPSwitchStatusEvent;
        private DisplayReadEventHandler DisplayReadEvent;
        private ReadInternalTempEventHandler ReadInternalTempEvent;
        private ReadTypeCardCSPEventHandler ReadTypeCardCSPEvent;
        private ReadRangePassCSPEventHandler ReadRangePassCSPEvent;
        private ReadCnfOnLinePRXEventHandler ReadCnfOnLinePRXEvent;
        private ReadCnfBuzzerPRXEventHandler ReadCnfBuzzerPRXEvent;
        private ReadConfigMSQEventHandler ReadConfigMSQEvent;
        private ReadAIRQualityEventHandler ReadAIRQualityEvent;
        private BrodcastEventHandler BrodcastEvent;
        private ReadCodeImpCDSEventHandler ReadCodeImpCDSEvent;
        private ReadCodImpAEventHandler ReadCodImpAEvent;
        private ReadCodImpBEventHandler ReadCodImpBEvent;
        private ReadCodeImpTascaAEventHandler ReadCodeImpTascaAEvent;
        private ReadCodeImpTascaBEventHandler ReadCodeImpTascaBEvent;
        private ReadClockEventHandler ReadClockEvent;
        private XMESSAGEEventHandler XMESSAGEEvent;
        private ConnectFormEventHandler ConnectFormEvent;
        private ReadCronoAEventHandler ReadCronoAEvent;
        private ReadCronoBEventHandler ReadCronoBEvent;
        private ReadConfigIEventHandler ReadConfigIEvent;
        private ReadConfigFlagEventHandler ReadConfigFlagEvent;
        private ReadProgramHourEventHandler ReadProgramHourEvent;
        private ReadConfigOEventHandler ReadConfigOEvent;
        private ReadActionCardEventHandler ReadActionCardEvent;
        private ReadMaxCdsEventHandler ReadMaxCdsEvent;
        private CardEnabledEventHandler CardEnabledEvent;
        private CardStoredEventHandler CardStoredEvent;
        private CardDeletedEventHandler CardDeletedEvent;
        private MonitorTermoregEventHandler MonitorTermoregEvent;
        private MonitorTermoregBEventHandler MonitorTermoregBEvent;
        private RHumidityEventHandler RHumidityEvent;
        private RHumidityBEventHandler RHumidityBEvent;
        private ReadCnfPrescalerEventHandler ReadCnfPrescalerEvent;
        private ReadCnfFilterEventHandler ReadCnfFilterEvent;
        private ReadSMSEventHandler ReadSMSEvent;
        private SMSCommandLevel2EventHandler SMSCommandLevel2Event;
        private SMSCommandLevel3EventHandler SMSCommandLevel3Event;
        private ReadLogCardEventHandler ReadLogCardEvent;
        private ReadLogCassaforteEventHandler ReadLogCassaforteEvent;
        private Read_DimmerEventHandler Read_DimmerEvent;

        /// <summary>
        /// Twenty fixed Italian texts numbered 00 to 19 by their suffix. They are private
        /// constants, so only this class can read them, and the compiler substitutes each value
        /// directly wherever it is used.
        /// </summary>
        private const string EVENTO00 = "Nessun evento da segnalare";
        private const string EVENTO01 = "Cassaforte chiusa";
        private const string EVENTO02 = "Cassaforte aperta da tastiera";
        private const string EVENTO03 = "Cassaforte aperta da remoto";
        private const string EVENTO04 = "Cassaforte aperta con cod. sblocco";
        private const string EVENTO05 = "Cassaforte aperta con chiave";
        private const string EVENTO06 = "Tentativo apertura non riuscito";
        private const string EVENTO07 = "Digitazione non sequenziale";
        private const string EVENTO08 = "Cassaforte bloccata";
        private const string EVENTO09 = "Apertura da remoto non riuscita";
        private const string EVENTO10 = "Apertura durante chiusura";
        private const string EVENTO11 = "Serratura inceppata";
        private const string EVENTO12 = "2 carte inserite di cui una invalida";
        private const string EVENTO13 = "Digitazione con carta invalida";
        private const string EVENTO14 = "Digitazione con 2 carte di cui 1 invalida";
        private const string EVENTO15 = "Digitazione senza carta inserita";
        private const string EVENTO16 = "Estrazione carta con cassaforte aperta";
        private const string EVENTO17 = "Perdita comunicazione con la CDS";
        private const string EVENTO18 = "Creato Codice apertura corretto";
        private const string EVENTO19 = "Cancellazione Codice apertura";

        /// <summary>
        /// Tot_Cds and Tot_Srv are 16-bit; a short holds -32768 to 32767, so a larger count cannot
        /// be stored without a cast that wraps, for example (short)40000 gives -25536.
        /// </summary>
        private short Tot_Cds;
        private short Tot_Srv;
        /// <summary>
        /// InputC, MemoC and OutC are three-dimensional arrays with no size given here; until
        /// allocated they are null, and on allocation bool elements start false while string
        /// elements start null rather than empty.
        /// </summary>
        private bool[,,] InputC;
        private string[,,] MemoC;
        private bool[,,] OutC;
        /// <summary>
        /// StatusAbiDis and DisabGruppo are rectangular two-dimensional arrays, indexed as [i, j]
        /// in one block rather than as arrays of arrays, so every row has the same length and one
        /// GetLength call per dimension gives the bounds.
        /// </summary>
        private short[,] StatusAbiDis;
        private bool[,] DisabGruppo;
        /// <summary>
        /// CardinLettore and CardinTasca hold strings and TipoCardinTasca holds shorts in three
        /// dimensions; a string slot reads as null until something writes it, so a comparison with
        /// an empty string is false on untouched slots.
        /// </summary>
        private string[,,] CardinLettore;
        private string[,,] CardinTasca;
        private short[,,] TipoCardinTasca;
        /// <summary>
        /// Temperature and TemperatureB use float, which keeps about seven significant digits:
        /// 21.3f is stored as 21.2999992, so equality tests against decimal literals can fail where
        /// a tolerance comparison would pass.
        /// </summary>
        private float[,] Temperature;
        private float[,] TemperatureB;
        /// <summary>
        /// Every index must lie within its own dimension's bounds, or an IndexOutOfRangeException
        /// is thrown; an out-of-range value in one dimension does not spill into the next.
        /// </summary>
        private bool[,,] StatusRicevuto;
        /// <summary>
        /// Five dimensions multiply quickly: with 10 entries per dimension the array holds 10 to
        /// the fifth, 100000 bools, all false on allocation.
        /// </summary>
        private bool[,,,,] HPStatusRicevuto;

        /// <summary>
        /// Per-instance int array, null until assigned; staticValuesInit below is its companion
        /// flag.
        /// </summary>
        [SpecialName]
        private int[] staticValues;

        /// <summary>
        /// Created in the constructor, one per control, so each instance has its own flag rather
        /// than sharing one across all controls.
        /// </summary>
        [SpecialName]
        private StaticLocalInitFlag staticValuesInit;
        /// <summary>
        /// Static, so one list serves every XCommNet in the process; the constructor adds a
        /// WeakReference for each new instance, which lets the instance be garbage collected even
        /// though the list still holds an entry for it.
        /// </summary>
        private static ArrayList __ENCList = new ArrayList();

        /// <summary>
        /// Wires the control's own Resize and Load handlers first, then creates the per-instance
        /// flag, then builds the child controls; the order matters because InitializeComponent
        /// changes Size, and that change must already reach XCommNet_Resize.
        /// </summary>
        [DebuggerNonUserCode]
        public XCommNet()
        {
            // Attached before InitializeComponent: when that method sets Size to 379 by 90, Resize
            // fires and XCommNet_Resize replaces it with 149 by 57, so the designer size never
            // survives construction. Moving this line after InitializeComponent would leave the
            // control at 379 by 90 until something resized it.
            Resize += new EventHandler(XCommNet_Resize);
            // Load is raised before the control first becomes visible; attaching it here
            // guarantees the handler is in place before any parent can show the control.
            Load += new EventHandler(XCommNet_Load);
            // Registers this instance in the shared static list through a weak reference, so the
            // entry never keeps the control alive.
            __ENCList.Add(new WeakReference(this));
            staticValuesInit = new StaticLocalInitFlag();
            // Builds the child controls; on the way it assigns AxXComm1 through its property, and
            // that assignment attaches the XCommRX handler.
            InitializeComponent();
        }

        /// <summary>
        /// With Disposing true it releases the component container and then, in every case, lets
        /// the base class finish; with Disposing false, the finalizer path, it skips components
        /// because other managed objects may already be finalized.
        /// </summary>
        [DebuggerNonUserCode]
        protected override void Dispose(bool Disposing)
        {
            if (Disposing)
            {
                // components is null when nothing created it, so the check keeps disposal from
                // throwing.
                if (components != null)
                {
                    components.Dispose();
                }
            }
            // Always reached, so base cleanup runs whether or not Disposing is true; because
            // AxXComm1, XC_Lab and PictureBox1 were added to Controls, the base call with
            // Disposing true disposes them as well, including the ActiveX host.
            base.Dispose(Disposing);
        }

        /// <summary>
        /// Builds the three child controls inside BeginInit/EndInit and SuspendLayout/ResumeLayout,
        /// so the ActiveX host gets its OcxState from resources before it initialises and no layout
        /// runs until all properties are set. The picture and OcxState load from XCommNet's
        /// resource file, so renaming the class or those keys breaks loading. Controls are added
        /// AxXComm1, XC_Lab, PictureBox1, and earlier-added controls sit on top, so the label at
        /// (16,35) draws over the bottom of the 41-pixel-high picture it overlaps.
        /// </summary>
        [DebuggerStepThrough]
        [DebuggerNonUserCode]
        private void InitializeComponent()
        {
            ComponentResourceManager resources = new ComponentResourceManager(typeof(XCommNet));
            PictureBox1 = new PictureBox();
            XC_Lab = new Label();
            AxXComm1 = new AxXC_NET.AxXComm();
            ((ISupportInitialize)PictureBox1).BeginInit();
            ((ISupportInitialize)AxXComm1).BeginInit();
            SuspendLayout();
            PictureBox1.Image = (Image)resources.GetObject("PictureBox1.Image");
            PictureBox1.Location = new Point(3, 3);
            PictureBox1.Name = "PictureBox1";
            PictureBox1.Size = new Size(153, 41);
            PictureBox1.TabIndex = 1;
            PictureBox1.TabStop = false;
            XC_Lab.AccessibleRole = AccessibleRole.None;
            XC_Lab.AutoSize = true;
            XC_Lab.Font = new Font("Arial", 12f, FontStyle.Bold, GraphicsUnit.Point, 0);
            XC_Lab.ForeColor = Color.DarkBlue;
            XC_Lab.Location = new Point(16, 35);
            XC_Lab.Name = "XC_Lab";
            XC_Lab.Size = new Size(120, 19);
            XC_Lab.TabIndex = 2;
            XC_Lab.Text = "Building Class";
            AxXComm1.Enabled = true;
            AxXComm1.Location = new Point(192, 23);
            AxXComm1.Name = "AxXComm1";
            AxXComm1.OcxState = (AxHost.State)resources.GetObject("AxXComm1.OcxState");
            AxXComm1.Size = new Size(140, 45);
            AxXComm1.TabIndex = 3;
            BackColor = Color.FromArgb(192, 192, 255);
            Controls.Add(AxXComm1);
            Controls.Add(XC_Lab);
            Controls.Add(PictureBox1);
            Name = "XCommNet";
            Size = new Size(379, 90);
            ((ISupportInitialize)PictureBox1).EndInit();
            ((ISupportInitialize)AxXComm1).EndInit();
            ResumeLayout(false);
            PerformLayout();
        }

        /// <summary>
        /// Wraps _PictureBox1; the setter is Synchronized and so locks on this control instance,
        /// while the getter takes no lock.
        /// </summary>
        internal virtual PictureBox PictureBox1
        {
            [DebuggerNonUserCode] get => _PictureBox1;
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)] set => _PictureBox1 = value;
        }

        /// <summary>
        /// Same pattern as PictureBox1. XC_Lab is created with AutoSize on, so its stored Size of
        /// 120 by 19 is recomputed from the text and the 12-point bold Arial font rather than kept
        /// as written.
        /// </summary>
        internal virtual Label XC_Lab
        {
            [DebuggerNonUserCode] get => _XC_Lab;
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)] set => _XC_Lab = value;
        }

        /// <summary>
        /// Wraps the hosted ActiveX control and keeps exactly one XCommRX subscription on whichever
        /// instance is current. InitializeComponent places it at x 192, beyond the 149-pixel width
        /// XCommNet_Resize enforces, so it is hosted and enabled but outside the visible client
        /// area.
        /// </summary>
        internal virtual AxXC_NET.AxXComm AxXComm1
        {
            // Unsynchronized read; it returns null before InitializeComponent runs or after null
            // is assigned, and ConnectSRV and ConnectWS dereference it directly, so they must not
            // be called in those states.
            [DebuggerNonUserCode] get => _AxXComm1;
            // The whole swap runs under the instance lock, so two threads assigning at once cannot
            // both detach from the same old control or leave a handler on a control that was
            // replaced.
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Detach from the outgoing control first; otherwise the old control would keep a
                // reference to this instance's handler and could still deliver XCommRX to it.
                if (_AxXComm1 != null)
                {
                    _AxXComm1.XCommRX -= AxXComm1_XCommRX;
                }
                // Storing null is allowed: both null checks skip, leaving no control attached.
                _AxXComm1 = value;
                if (_AxXComm1 != null)
                {
                    // Because the setter always detaches before attaching, assigning the same
                    // control twice ends with one subscription, not two: the second assignment
                    // removes the handler from that control and adds it back once.
                    _AxXComm1.XCommRX += AxXComm1_XCommRX;
                }
            }
        }

        /// <summary>
        /// Parameterless, unlike every other event here, so subscribers learn only that it
        /// happened, with no sender and no arguments.
        /// </summary>
        public event XServerFaultEventHandler XServerFault
        {
            // Synchronized locks on this instance, the same lock every add, remove and property
            // setter in the class takes, so concurrent subscriptions cannot lose each other in the
            // read-combine-write step. Delegate.Combine with a null field returns value itself;
            // subscribing the same handler twice puts it in the list twice, so it then runs twice
            // per raise.
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { XServerFaultEvent = (XServerFaultEventHandler)Delegate.Combine(XServerFaultEvent, value); }
            // Delegate.Remove drops the last occurrence of value and returns the list unchanged
            // when value is absent; removing the only handler yields null, e.g. [h1, h2] minus h2
            // gives h1, then minus h1 gives null.
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { XServerFaultEvent = (XServerFaultEventHandler)Delegate.Remove(XServerFaultEvent, value); }
        }

        /// <summary>
        /// Handlers take (object Sender, StatusTermoregEventArgs e); e holds fourteen values,
        /// TempActual as a float and the rest as shorts, fixed when the args object was built.
        /// </summary>
        public event StatusTermoregEventHandler StatusTermoreg
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { StatusTermoregEvent = (StatusTermoregEventHandler)Delegate.Combine(StatusTermoregEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { StatusTermoregEvent = (StatusTermoregEventHandler)Delegate.Remove(StatusTermoregEvent, value); }
        }

        /// <summary>
        /// Kept separate from StatusTermoreg although the payload has the same fourteen fields; a
        /// method written for one cannot subscribe to the other, because the delegates' second
        /// parameter types differ.
        /// </summary>
        public event StatusTermoregBEventHandler StatusTermoregB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { StatusTermoregBEvent = (StatusTermoregBEventHandler)Delegate.Combine(StatusTermoregBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { StatusTermoregBEvent = (StatusTermoregBEventHandler)Delegate.Remove(StatusTermoregBEvent, value); }
        }

        /// <summary>
        /// Every subscriber in one raise receives the same HPStatusEventArgs object and therefore
        /// the same long[] instance, so a write by an earlier handler is visible to later ones.
        /// </summary>
        public event HPStatusEventHandler HPStatus
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { HPStatusEvent = (HPStatusEventHandler)Delegate.Combine(HPStatusEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { HPStatusEvent = (HPStatusEventHandler)Delegate.Remove(HPStatusEvent, value); }
        }

        /// <summary>
        /// The payload is the fourteen status fields plus MasterIO and SlaveIO, sixteen in all, so
        /// a handler written for StatusTermoreg cannot be reused without converting its argument.
        /// </summary>
        public event StatusTermoregHPEventHandler StatusTermoregHP
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { StatusTermoregHPEvent = (StatusTermoregHPEventHandler)Delegate.Combine(StatusTermoregHPEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { StatusTermoregHPEvent = (StatusTermoregHPEventHandler)Delegate.Remove(StatusTermoregHPEvent, value); }
        }

        /// <summary>
        /// TermoHP payload keeps Temp as a float while SetPoint and Output are shorts, so comparing
        /// Temp with SetPoint widens the short to float first.
        /// </summary>
        public event MonitorTermoHPEventHandler MonitorTermoHP
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { MonitorTermoHPEvent = (MonitorTermoHPEventHandler)Delegate.Combine(MonitorTermoHPEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { MonitorTermoHPEvent = (MonitorTermoHPEventHandler)Delegate.Remove(MonitorTermoHPEvent, value); }
        }

        /// <summary>
        /// RH arrives as a short, so a humidity with a fraction can only be carried if the producer
        /// scales it to a whole number.
        /// </summary>
        public event RHumidityHPEventHandler RHumidityHP
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { RHumidityHPEvent = (RHumidityHPEventHandler)Delegate.Combine(RHumidityHPEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { RHumidityHPEvent = (RHumidityHPEventHandler)Delegate.Remove(RHumidityHPEvent, value); }
        }

        /// <summary>
        /// Value here is a short, whereas ReadAutoEstInv and ReadAutoEstInvB carry a string, so one
        /// handler cannot serve all three without converting.
        /// </summary>
        public event ReadAutoEstInvHPEventHandler ReadAutoEstInvHP
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadAutoEstInvHPEvent = (ReadAutoEstInvHPEventHandler)Delegate.Combine(ReadAutoEstInvHPEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadAutoEstInvHPEvent = (ReadAutoEstInvHPEventHandler)Delegate.Remove(ReadAutoEstInvHPEvent, value); }
        }

        /// <summary>
        /// Handlers receive the Data string unparsed together with MasterIO and SlaveIO; any
        /// structure inside Data is for the handler to decode.
        /// </summary>
        public event HPReadChronoEventHandler HPReadChrono
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { HPReadChronoEvent = (HPReadChronoEventHandler)Delegate.Combine(HPReadChronoEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { HPReadChronoEvent = (HPReadChronoEventHandler)Delegate.Remove(HPReadChronoEvent, value); }
        }

        /// <summary>
        /// Unlike the other HP events, its payload names the pair Master and Slave rather than
        /// MasterIO and SlaveIO, so code shared across HP handlers must map the names.
        /// </summary>
        public event HPReadLogCardEventHandler HPReadLogCard
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { HPReadLogCardEvent = (HPReadLogCardEventHandler)Delegate.Combine(HPReadLogCardEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { HPReadLogCardEvent = (HPReadLogCardEventHandler)Delegate.Remove(HPReadLogCardEvent, value); }
        }

        /// <summary>
        /// Handlers get thirteen fields, with DataScad and HourScad as strings that nothing here
        /// parses or validates.
        /// </summary>
        public event InCardEventHandler InCard
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { InCardEvent = (InCardEventHandler)Delegate.Combine(InCardEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { InCardEvent = (InCardEventHandler)Delegate.Remove(InCardEvent, value); }
        }

        /// <summary>
        /// Same thirteen-field layout as InCard in its own type, so a shared body needs either two
        /// thin wrapper methods or a single handler whose second parameter is EventArgs.
        /// </summary>
        public event OutCardEventHandler OutCard
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { OutCardEvent = (OutCardEventHandler)Delegate.Combine(OutCardEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { OutCardEvent = (OutCardEventHandler)Delegate.Remove(OutCardEvent, value); }
        }

        /// <summary>
        /// InCardB's payload is InCard's without the MasterIO and SlaveIO pair, eleven fields.
        /// </summary>
        public event InCardBEventHandler InCardB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { InCardBEvent = (InCardBEventHandler)Delegate.Combine(InCardBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { InCardBEvent = (InCardBEventHandler)Delegate.Remove(InCardBEvent, value); }
        }

        public event OutCardBEventHandler OutCardB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { OutCardBEvent = (OutCardBEventHandler)Delegate.Combine(OutCardBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { OutCardBEvent = (OutCardBEventHandler)Delegate.Remove(OutCardBEvent, value); }
        }

        /// <summary>
        /// TempMax is a short, so it holds whole values only, unlike the float temperatures carried
        /// by the status events.
        /// </summary>
        public event HighMaintRegAEventHandler HighMaintRegA
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { HighMaintRegAEvent = (HighMaintRegAEventHandler)Delegate.Combine(HighMaintRegAEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { HighMaintRegAEvent = (HighMaintRegAEventHandler)Delegate.Remove(HighMaintRegAEvent, value); }
        }

        public event HighMaintRegBEventHandler HighMaintRegB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { HighMaintRegBEvent = (HighMaintRegBEventHandler)Delegate.Combine(HighMaintRegBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { HighMaintRegBEvent = (HighMaintRegBEventHandler)Delegate.Remove(HighMaintRegBEvent, value); }
        }

        /// <summary>
        /// Fifteen shorts, with the address field named V_Ad rather than V_Address, so shared code
        /// reading V_Address across events must special-case it.
        /// </summary>
        public event ReadConfigTermoEventHandler ReadConfigTermo
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadConfigTermoEvent = (ReadConfigTermoEventHandler)Delegate.Combine(ReadConfigTermoEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadConfigTermoEvent = (ReadConfigTermoEventHandler)Delegate.Remove(ReadConfigTermoEvent, value); }
        }

        public event ReadConfigTermoBEventHandler ReadConfigTermoB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadConfigTermoBEvent = (ReadConfigTermoBEventHandler)Delegate.Combine(ReadConfigTermoBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadConfigTermoBEvent = (ReadConfigTermoBEventHandler)Delegate.Remove(ReadConfigTermoBEvent, value); }
        }

        public event ReaderModeEventHandler ReaderMode
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReaderModeEvent = (ReaderModeEventHandler)Delegate.Combine(ReaderModeEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReaderModeEvent = (ReaderModeEventHandler)Delegate.Remove(ReaderModeEvent, value); }
        }

        /// <summary>
        /// CardLowLimit and CardHighLimit are ints while Mode and xTime are shorts, and the payload
        /// has no Reader field, unlike ReaderMode.
        /// </summary>
        public event ReaderModeFaultOnLineEventHandler ReaderModeFaultOnLine
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReaderModeFaultOnLineEvent = (ReaderModeFaultOnLineEventHandler)Delegate.Combine(ReaderModeFaultOnLineEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReaderModeFaultOnLineEvent = (ReaderModeFaultOnLineEventHandler)Delegate.Remove(ReaderModeFaultOnLineEvent, value); }
        }

        public event ReaderLightDimmerEventHandler ReaderLightDimmer
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReaderLightDimmerEvent = (ReaderLightDimmerEventHandler)Delegate.Combine(ReaderLightDimmerEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReaderLightDimmerEvent = (ReaderLightDimmerEventHandler)Delegate.Remove(ReaderLightDimmerEvent, value); }
        }

        /// <summary>
        /// One of four events, with CardReadError, CardPasswordError and ReaderPasswordError, whose
        /// payload is only Reader plus the address triple; each still needs its own delegate type.
        /// </summary>
        public event CardPresentEventHandler CardPresent
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { CardPresentEvent = (CardPresentEventHandler)Delegate.Combine(CardPresentEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { CardPresentEvent = (CardPresentEventHandler)Delegate.Remove(CardPresentEvent, value); }
        }

        public event CardReadErrorEventHandler CardReadError
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { CardReadErrorEvent = (CardReadErrorEventHandler)Delegate.Combine(CardReadErrorEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { CardReadErrorEvent = (CardReadErrorEventHandler)Delegate.Remove(CardReadErrorEvent, value); }
        }

        public event CardPasswordErrorEventHandler CardPasswordError
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { CardPasswordErrorEvent = (CardPasswordErrorEventHandler)Delegate.Combine(CardPasswordErrorEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { CardPasswordErrorEvent = (CardPasswordErrorEventHandler)Delegate.Remove(CardPasswordErrorEvent, value); }
        }

        /// <summary>
        /// Adds the int CodeI to Reader; at 32 bits it holds values the short Reader could not, up
        /// to 2147483647.
        /// </summary>
        public event CardCodeIErrorEventHandler CardCodeIError
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { CardCodeIErrorEvent = (CardCodeIErrorEventHandler)Delegate.Combine(CardCodeIErrorEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { CardCodeIErrorEvent = (CardCodeIErrorEventHandler)Delegate.Remove(CardCodeIErrorEvent, value); }
        }

        public event ReaderPasswordErrorEventHandler ReaderPasswordError
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReaderPasswordErrorEvent = (ReaderPasswordErrorEventHandler)Delegate.Combine(ReaderPasswordErrorEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReaderPasswordErrorEvent = (ReaderPasswordErrorEventHandler)Delegate.Remove(ReaderPasswordErrorEvent, value); }
        }

        /// <summary>
        /// Ten fields mixing short, int and string; both clock values stay strings, so any date
        /// arithmetic needs parsing first.
        /// </summary>
        public event ReadCardEventHandler ReadCard
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCardEvent = (ReadCardEventHandler)Delegate.Combine(ReadCardEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCardEvent = (ReadCardEventHandler)Delegate.Remove(ReadCardEvent, value); }
        }

        /// <summary>
        /// Eleven shorts beginning with Reader; each of Valid_Card through Flag24h is a short, not
        /// a bool, so handlers must decide which values they treat as set.
        /// </summary>
        public event CardErrorEventHandler CardError
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { CardErrorEvent = (CardErrorEventHandler)Delegate.Combine(CardErrorEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { CardErrorEvent = (CardErrorEventHandler)Delegate.Remove(CardErrorEvent, value); }
        }

        public event ReadAutoEstInvEventHandler ReadAutoEstInv
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadAutoEstInvEvent = (ReadAutoEstInvEventHandler)Delegate.Combine(ReadAutoEstInvEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadAutoEstInvEvent = (ReadAutoEstInvEventHandler)Delegate.Remove(ReadAutoEstInvEvent, value); }
        }

        public event ReadAutoEstInvBEventHandler ReadAutoEstInvB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadAutoEstInvBEvent = (ReadAutoEstInvBEventHandler)Delegate.Combine(ReadAutoEstInvBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadAutoEstInvBEvent = (ReadAutoEstInvBEventHandler)Delegate.Remove(ReadAutoEstInvBEvent, value); }
        }

        /// <summary>
        /// F1 to F4 are bools but Mode is a string, so testing Mode needs a string comparison,
        /// where a null Mode compares unequal to any literal.
        /// </summary>
        public event DSPSwitchStatusEventHandler DSPSwitchStatus
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { DSPSwitchStatusEvent = (DSPSwitchStatusEventHandler)Delegate.Combine(DSPSwitchStatusEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { DSPSwitchStatusEvent = (DSPSwitchStatusEventHandler)Delegate.Remove(DSPSwitchStatusEvent, value); }
        }

        public event DisplayReadEventHandler DisplayRead
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { DisplayReadEvent = (DisplayReadEventHandler)Delegate.Combine(DisplayReadEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { DisplayReadEvent = (DisplayReadEventHandler)Delegate.Remove(DisplayReadEvent, value); }
        }

        /// <summary>
        /// Both temperatures arrive as strings rather than numbers, so every handler does its own
        /// parsing.
        /// </summary>
        public event ReadInternalTempEventHandler ReadInternalTemp
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadInternalTempEvent = (ReadInternalTempEventHandler)Delegate.Combine(ReadInternalTempEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadInternalTempEvent = (ReadInternalTempEventHandler)Delegate.Remove(ReadInternalTempEvent, value); }
        }

        public event ReadTypeCardCSPEventHandler ReadTypeCardCSP
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadTypeCardCSPEvent = (ReadTypeCardCSPEventHandler)Delegate.Combine(ReadTypeCardCSPEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadTypeCardCSPEvent = (ReadTypeCardCSPEventHandler)Delegate.Remove(ReadTypeCardCSPEvent, value); }
        }

        /// <summary>
        /// Set_Low and Set_High are copied as given, so handlers cannot assume Set_Low is not
        /// greater than Set_High.
        /// </summary>
        public event ReadRangePassCSPEventHandler ReadRangePassCSP
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadRangePassCSPEvent = (ReadRangePassCSPEventHandler)Delegate.Combine(ReadRangePassCSPEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadRangePassCSPEvent = (ReadRangePassCSPEventHandler)Delegate.Remove(ReadRangePassCSPEvent, value); }
        }

        public event ReadCnfOnLinePRXEventHandler ReadCnfOnLinePRX
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCnfOnLinePRXEvent = (ReadCnfOnLinePRXEventHandler)Delegate.Combine(ReadCnfOnLinePRXEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCnfOnLinePRXEvent = (ReadCnfOnLinePRXEventHandler)Delegate.Remove(ReadCnfOnLinePRXEvent, value); }
        }

        public event ReadCnfBuzzerPRXEventHandler ReadCnfBuzzerPRX
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCnfBuzzerPRXEvent = (ReadCnfBuzzerPRXEventHandler)Delegate.Combine(ReadCnfBuzzerPRXEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCnfBuzzerPRXEvent = (ReadCnfBuzzerPRXEventHandler)Delegate.Remove(ReadCnfBuzzerPRXEvent, value); }
        }

        public event ReadConfigMSQEventHandler ReadConfigMSQ
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadConfigMSQEvent = (ReadConfigMSQEventHandler)Delegate.Combine(ReadConfigMSQEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadConfigMSQEvent = (ReadConfigMSQEventHandler)Delegate.Remove(ReadConfigMSQEvent, value); }
        }

        /// <summary>
        /// value is an int next to two bools, so an alarm state and a sensor fault are reported
        /// independently of the reading.
        /// </summary>
        public event ReadAIRQualityEventHandler ReadAIRQuality
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadAIRQualityEvent = (ReadAIRQualityEventHandler)Delegate.Combine(ReadAIRQualityEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadAIRQualityEvent = (ReadAIRQualityEventHandler)Delegate.Remove(ReadAIRQualityEvent, value); }
        }

        /// <summary>
        /// Spelled Brodcast; the handler, the args class and its ProgId all use that spelling, so
        /// searches for the usual spelling miss it.
        /// </summary>
        public event BrodcastEventHandler Brodcast
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { BrodcastEvent = (BrodcastEventHandler)Delegate.Combine(BrodcastEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { BrodcastEvent = (BrodcastEventHandler)Delegate.Remove(BrodcastEvent, value); }
        }

        public event ReadCodeImpCDSEventHandler ReadCodeImpCDS
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCodeImpCDSEvent = (ReadCodeImpCDSEventHandler)Delegate.Combine(ReadCodeImpCDSEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCodeImpCDSEvent = (ReadCodeImpCDSEventHandler)Delegate.Remove(ReadCodeImpCDSEvent, value); }
        }

        /// <summary>
        /// The delegate is ReadCodImpAEventHandler but the args class is ReadCodeImpAEventArgs,
        /// with an e; the same split applies to ReadCodImpB.
        /// </summary>
        public event ReadCodImpAEventHandler ReadCodImpA
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCodImpAEvent = (ReadCodImpAEventHandler)Delegate.Combine(ReadCodImpAEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCodImpAEvent = (ReadCodImpAEventHandler)Delegate.Remove(ReadCodImpAEvent, value); }
        }

        public event ReadCodImpBEventHandler ReadCodImpB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCodImpBEvent = (ReadCodImpBEventHandler)Delegate.Combine(ReadCodImpBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCodImpBEvent = (ReadCodImpBEventHandler)Delegate.Remove(ReadCodImpBEvent, value); }
        }

        public event ReadCodeImpTascaAEventHandler ReadCodeImpTascaA
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCodeImpTascaAEvent = (ReadCodeImpTascaAEventHandler)Delegate.Combine(ReadCodeImpTascaAEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCodeImpTascaAEvent = (ReadCodeImpTascaAEventHandler)Delegate.Remove(ReadCodeImpTascaAEvent, value); }
        }

        public event ReadCodeImpTascaBEventHandler ReadCodeImpTascaB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCodeImpTascaBEvent = (ReadCodeImpTascaBEventHandler)Delegate.Combine(ReadCodeImpTascaBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCodeImpTascaBEvent = (ReadCodeImpTascaBEventHandler)Delegate.Remove(ReadCodeImpTascaBEvent, value); }
        }

        /// <summary>
        /// xHour and xDate are separate strings, so building a point in time means parsing and
        /// combining both.
        /// </summary>
        public event ReadClockEventHandler ReadClock
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadClockEvent = (ReadClockEventHandler)Delegate.Combine(ReadClockEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadClockEvent = (ReadClockEventHandler)Delegate.Remove(ReadClockEvent, value); }
        }

        /// <summary>
        /// Code and XSCode are two independent ints next to Msg; nothing here derives one from the
        /// other.
        /// </summary>
        public event XMESSAGEEventHandler XMESSAGE
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { XMESSAGEEvent = (XMESSAGEEventHandler)Delegate.Combine(XMESSAGEEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { XMESSAGEEvent = (XMESSAGEEventHandler)Delegate.Remove(XMESSAGEEvent, value); }
        }

        public event ConnectFormEventHandler ConnectForm
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ConnectFormEvent = (ConnectFormEventHandler)Delegate.Combine(ConnectFormEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ConnectFormEvent = (ConnectFormEventHandler)Delegate.Remove(ConnectFormEvent, value); }
        }

        /// <summary>
        /// Handlers take ReadChronoEventArgs, spelled with an h, while the event and delegate use
        /// Crono.
        /// </summary>
        public event ReadCronoAEventHandler ReadCronoA
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCronoAEvent = (ReadCronoAEventHandler)Delegate.Combine(ReadCronoAEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCronoAEvent = (ReadCronoAEventHandler)Delegate.Remove(ReadCronoAEvent, value); }
        }

        /// <summary>
        /// Handlers take ReadChronoBEventArgs; the A event uses the unsuffixed class.
        /// </summary>
        public event ReadCronoBEventHandler ReadCronoB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCronoBEvent = (ReadCronoBEventHandler)Delegate.Combine(ReadCronoBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCronoBEvent = (ReadCronoBEventHandler)Delegate.Remove(ReadCronoBEvent, value); }
        }

        public event ReadConfigIEventHandler ReadConfigI
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadConfigIEvent = (ReadConfigIEventHandler)Delegate.Combine(ReadConfigIEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadConfigIEvent = (ReadConfigIEventHandler)Delegate.Remove(ReadConfigIEvent, value); }
        }

        public event ReadConfigFlagEventHandler ReadConfigFlag
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadConfigFlagEvent = (ReadConfigFlagEventHandler)Delegate.Combine(ReadConfigFlagEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadConfigFlagEvent = (ReadConfigFlagEventHandler)Delegate.Remove(ReadConfigFlagEvent, value); }
        }

        public event ReadProgramHourEventHandler ReadProgramHour
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadProgramHourEvent = (ReadProgramHourEventHandler)Delegate.Combine(ReadProgramHourEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadProgramHourEvent = (ReadProgramHourEventHandler)Delegate.Remove(ReadProgramHourEvent, value); }
        }

        public event ReadConfigOEventHandler ReadConfigO
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadConfigOEvent = (ReadConfigOEventHandler)Delegate.Combine(ReadConfigOEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadConfigOEvent = (ReadConfigOEventHandler)Delegate.Remove(ReadConfigOEvent, value); }
        }

        public event ReadActionCardEventHandler ReadActionCard
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadActionCardEvent = (ReadActionCardEventHandler)Delegate.Combine(ReadActionCardEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadActionCardEvent = (ReadActionCardEventHandler)Delegate.Remove(ReadActionCardEvent, value); }
        }

        /// <summary>
        /// The only payload is a short Index with no address triple, so handlers cannot tell which
        /// address it came from.
        /// </summary>
        public event ReadMaxCdsEventHandler ReadMaxCds
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadMaxCdsEvent = (ReadMaxCdsEventHandler)Delegate.Combine(ReadMaxCdsEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadMaxCdsEvent = (ReadMaxCdsEventHandler)Delegate.Remove(ReadMaxCdsEvent, value); }
        }

        /// <summary>
        /// Handlers take ReadCardEnabledEventArgs, not a class named after the event, holding NCard
        /// and the bool EndCard.
        /// </summary>
        public event CardEnabledEventHandler CardEnabled
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { CardEnabledEvent = (CardEnabledEventHandler)Delegate.Combine(CardEnabledEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { CardEnabledEvent = (CardEnabledEventHandler)Delegate.Remove(CardEnabledEvent, value); }
        }

        /// <summary>
        /// NCard and TCard are ints, so card numbers beyond the 32767 limit of the short fields
        /// still fit.
        /// </summary>
        public event CardStoredEventHandler CardStored
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { CardStoredEvent = (CardStoredEventHandler)Delegate.Combine(CardStoredEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { CardStoredEvent = (CardStoredEventHandler)Delegate.Remove(CardStoredEvent, value); }
        }

        public event CardDeletedEventHandler CardDeleted
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { CardDeletedEvent = (CardDeletedEventHandler)Delegate.Combine(CardDeletedEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { CardDeletedEvent = (CardDeletedEventHandler)Delegate.Remove(CardDeletedEvent, value); }
        }

        /// <summary>
        /// SetPoint and Output are shorts while Temp is a float, the same layout MonitorTermoregB
        /// uses in its own type.
        /// </summary>
        public event MonitorTermoregEventHandler MonitorTermoreg
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { MonitorTermoregEvent = (MonitorTermoregEventHandler)Delegate.Combine(MonitorTermoregEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { MonitorTermoregEvent = (MonitorTermoregEventHandler)Delegate.Remove(MonitorTermoregEvent, value); }
        }

        public event MonitorTermoregBEventHandler MonitorTermoregB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { MonitorTermoregBEvent = (MonitorTermoregBEventHandler)Delegate.Combine(MonitorTermoregBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { MonitorTermoregBEvent = (MonitorTermoregBEventHandler)Delegate.Remove(MonitorTermoregBEvent, value); }
        }

        /// <summary>
        /// The reading is a short field named value, next to V_Ad rather than V_Address.
        /// </summary>
        public event RHumidityEventHandler RHumidity
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { RHumidityEvent = (RHumidityEventHandler)Delegate.Combine(RHumidityEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { RHumidityEvent = (RHumidityEventHandler)Delegate.Remove(RHumidityEvent, value); }
        }

        public event RHumidityBEventHandler RHumidityB
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { RHumidityBEvent = (RHumidityBEventHandler)Delegate.Combine(RHumidityBEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { RHumidityBEvent = (RHumidityBEventHandler)Delegate.Remove(RHumidityBEvent, value); }
        }

        public event ReadCnfPrescalerEventHandler ReadCnfPrescaler
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCnfPrescalerEvent = (ReadCnfPrescalerEventHandler)Delegate.Combine(ReadCnfPrescalerEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCnfPrescalerEvent = (ReadCnfPrescalerEventHandler)Delegate.Remove(ReadCnfPrescalerEvent, value); }
        }

        public event ReadCnfFilterEventHandler ReadCnfFilter
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadCnfFilterEvent = (ReadCnfFilterEventHandler)Delegate.Combine(ReadCnfFilterEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadCnfFilterEvent = (ReadCnfFilterEventHandler)Delegate.Remove(ReadCnfFilterEvent, value); }
        }

        /// <summary>
        /// The SMS payloads, ReadSMS, SMSCommandLevel2 and SMSCommandLevel3, carry only PhoneNumber
        /// and Msg, without the address triple the other events share.
        /// </summary>
        public event ReadSMSEventHandler ReadSMS
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadSMSEvent = (ReadSMSEventHandler)Delegate.Combine(ReadSMSEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadSMSEvent = (ReadSMSEventHandler)Delegate.Remove(ReadSMSEvent, value); }
        }

        public event SMSCommandLevel2EventHandler SMSCommandLevel2
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { SMSCommandLevel2Event = (SMSCommandLevel2EventHandler)Delegate.Combine(SMSCommandLevel2Event, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { SMSCommandLevel2Event = (SMSCommandLevel2EventHandler)Delegate.Remove(SMSCommandLevel2Event, value); }
        }

        public event SMSCommandLevel3EventHandler SMSCommandLevel3
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { SMSCommandLevel3Event = (SMSCommandLevel3EventHandler)Delegate.Combine(SMSCommandLevel3Event, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { SMSCommandLevel3Event = (SMSCommandLevel3EventHandler)Delegate.Remove(SMSCommandLevel3Event, value); }
        }

        /// <summary>
        /// Card and Status are ints and EndCard a bool, while hour and date stay strings.
        /// </summary>
        public event ReadLogCardEventHandler ReadLogCard
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadLogCardEvent = (ReadLogCardEventHandler)Delegate.Combine(ReadLogCardEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadLogCardEvent = (ReadLogCardEventHandler)Delegate.Remove(ReadLogCardEvent, value); }
        }

        /// <summary>
        /// LogCode and Log are strings next to the int Code, so the same code may come with
        /// different texts.
        /// </summary>
        public event ReadLogCassaforteEventHandler ReadLogCassaforte
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { ReadLogCassaforteEvent = (ReadLogCassaforteEventHandler)Delegate.Combine(ReadLogCassaforteEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { ReadLogCassaforteEvent = (ReadLogCassaforteEventHandler)Delegate.Remove(ReadLogCassaforteEvent, value); }
        }

        /// <summary>
        /// Named with an underscore; handlers take ReadDimmerEventArgs, whose name has none.
        /// </summary>
        public event Read_DimmerEventHandler Read_Dimmer
        {
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            add { Read_DimmerEvent = (Read_DimmerEventHandler)Delegate.Combine(Read_DimmerEvent, value); }
            [DebuggerNonUserCode]
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove { Read_DimmerEvent = (Read_DimmerEventHandler)Delegate.Remove(Read_DimmerEvent, value); }
        }

        /// <summary>
        /// Pins the control at 149 by 57 whatever size a parent or designer requests. Starting from
        /// 379 by 90: setting Width to 149 raises Resize, the nested call sets Height to 57 and
        /// raises it once more, that innermost call changes nothing, and the outer Height
        /// assignment finds 57 already set, so the recursion ends.
        /// </summary>
        private void XCommNet_Resize(object sender, EventArgs e)
        {
            Width = 149;
            // Only a value that differs raises Resize again, which is what stops the re-entrant
            // calls.
            Height = 57;
        }

        /// <summary>
        /// Forwards to the hosted control's ConnectSRV and returns its result unchanged; with
        /// AxXComm1 null it throws NullReferenceException.
        /// </summary>
        public bool ConnectSRV()
        {
            return AxXComm1.ConnectSRV();
        }

        /// <summary>
        /// Same forwarding as ConnectSRV but to ConnectWS; this class keeps no record of either
        /// result, so callers must hold on to the returned bool themselves.
        /// </summary>
        public bool ConnectWS()
        {
            return AxXComm1.ConnectWS();
        }

        /// <summary>
        /// The constructor takes Code by value and the other eight arguments by ref, but only reads
        /// them, copying each into a same-named public field; the caller's variables are never
        /// written back. Ref parameters also mean callers must pass assignable variables, not
        /// literals or properties. The ProgId attribute sets the COM programmatic identifier used
        /// when the assembly is registered for COM and has no effect on .NET callers.
        /// </summary>
        [ProgId("ReadLogCassaforteEventArgs_NET.ReadLogCassaforteEventArgs")]
        public sealed class ReadLogCassaforteEventArgs : EventArgs
        {
            public int Code;
            public string LogCode;
            public string Log;
            public string xHour;
            public string xDate;
            public bool EndLog;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadLogCassaforteEventArgs(int Code, ref string LogCode, ref string Log, ref string xHour, ref string xDate, ref bool EndLog, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Code = Code;
                this.LogCode = LogCode;
                this.Log = Log;
                this.xHour = xHour;
                this.xDate = xDate;
                this.EndLog = EndLog;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Card comes by value and Status, xHour, xDate, EndCard and the trailing three shorts by
        /// ref; each is copied once, so a handler that edits e.Status does not change the caller's
        /// variable.
        /// </summary>
        [ProgId("ReadLogCardEventArgs_NET.ReadLogCardEventArgs")]
        public sealed class ReadLogCardEventArgs : EventArgs
        {
            public int Card;
            public int Status;
            public string xHour;
            public string xDate;
            public bool EndCard;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadLogCardEventArgs(int Card, ref int Status, ref string xHour, ref string xDate, ref bool EndCard, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Card = Card;
                this.Status = Status;
                this.xHour = xHour;
                this.xDate = xDate;
                this.EndCard = EndCard;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Carries only PhoneNumber, by value, and Msg, by ref; strings are immutable, so storing
        /// the reference has the same effect as copying the text.
        /// </summary>
        [ProgId("SMSCommandLevel3EventArgs_NET.SMSCommandLevel3EventArgs")]
        public sealed class SMSCommandLevel3EventArgs : EventArgs
        {
            public string PhoneNumber;
            public string Msg;

            public SMSCommandLevel3EventArgs(string PhoneNumber, ref string Msg)
            {
                this.PhoneNumber = PhoneNumber;
                this.Msg = Msg;
            }
        }

        /// <summary>
        /// Same two fields and passing as the level-3 class but a separate type, so a handler
        /// written for SMSCommandLevel3EventArgs cannot be attached to SMSCommandLevel2.
        /// </summary>
        [ProgId("SMSCommandLevel2EventArgs_NET.SMSCommandLevel2EventArgs")]
        public sealed class SMSCommandLevel2EventArgs : EventArgs
        {
            public string PhoneNumber;
            public string Msg;

            public SMSCommandLevel2EventArgs(string PhoneNumber, ref string Msg)
            {
                this.PhoneNumber = PhoneNumber;
                this.Msg = Msg;
            }
        }

        /// <summary>
        /// The constructor reads Msg through its ref parameter but never assigns it, so the
        /// caller's string is left as passed.
        /// </summary>
        [ProgId("ReadSMSEventArgs_NET.ReadSMSEventArgs")]
        public sealed class ReadSMSEventArgs : EventArgs
        {
            public string PhoneNumber;
            public string Msg;

            public ReadSMSEventArgs(string PhoneNumber, ref string Msg)
            {
                this.PhoneNumber = PhoneNumber;
                this.Msg = Msg;
            }
        }

        /// <summary>
        /// One string plus the triple; the constructor checks nothing, so a null Data is stored as
        /// null and handlers must allow for it.
        /// </summary>
        [ProgId("ReadCnfFilterEventArgs_NET.ReadCnfFilterEventArgs")]
        public sealed class ReadCnfFilterEventArgs : EventArgs
        {
            public string Data;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCnfFilterEventArgs(string Data, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Data = Data;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Identical layout to ReadCnfFilterEventArgs; being a distinct class keeps the two events'
        /// handler signatures apart.
        /// </summary>
        [ProgId("ReadCnfPrescalerEventArgs_NET.ReadCnfPrescalerEventArgs")]
        public sealed class ReadCnfPrescalerEventArgs : EventArgs
        {
            public string Data;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCnfPrescalerEventArgs(string Data, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Data = Data;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Every parameter, value included, is by ref, so the producer must supply four short
        /// variables; the address field is named V_Ad here.
        /// </summary>
        [ProgId("RHumidityBEventArgs_NET.RHumidityBEventArgs")]
        public sealed class RHumidityBEventArgs : EventArgs
        {
            public short value;
            public short V_Ad;
            public short Ind;
            public short Srv;

            public RHumidityBEventArgs(ref short value, ref short V_Ad, ref short Ind, ref short Srv)
            {
                this.value = value;
                this.V_Ad = V_Ad;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Same all-ref constructor and V_Ad naming as RHumidityBEventArgs; value is a short, so
        /// readings are whole numbers from -32768 to 32767.
        /// </summary>
        [ProgId("RHumidityEventArgs_NET.RHumidityEventArgs")]
        public sealed class RHumidityEventArgs : EventArgs
        {
            public short value;
            public short V_Ad;
            public short Ind;
            public short Srv;

            public RHumidityEventArgs(ref short value, ref short V_Ad, ref short Ind, ref short Srv)
            {
                this.value = value;
                this.V_Ad = V_Ad;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// All six parameters are by ref, SetPoint included; SetPoint and Output are shorts, so the
        /// set point has no fractional part even when Temp does.
        /// </summary>
        [ProgId("MonitorTermoregBEventArgs_NET.MonitorTermoregBEventArgs")]
        public sealed class MonitorTermoregBEventArgs : EventArgs
        {
            public short SetPoint;
            public float Temp;
            public short Output;
            public short V_Ad;
            public short Ind;
            public short Srv;

            public MonitorTermoregBEventArgs(ref short SetPoint, ref float Temp, ref short Output, ref short V_Ad, ref short Ind, ref short Srv)
            {
                this.SetPoint = SetPoint;
                this.Temp = Temp;
                this.Output = Output;
                this.V_Ad = V_Ad;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Mirrors MonitorTermoregBEventArgs field for field, but the two classes share no base
        /// beyond EventArgs, so code reading both needs a method per type or a cast.
        /// </summary>
        [ProgId("MonitorTermoregEventArgs_NET.MonitorTermoregEventArgs")]
        public sealed class MonitorTermoregEventArgs : EventArgs
        {
            public short SetPoint;
            public float Temp;
            public short Output;
            public short V_Ad;
            public short Ind;
            public short Srv;

            public MonitorTermoregEventArgs(ref short SetPoint, ref float Temp, ref short Output, ref short V_Ad, ref short Ind, ref short Srv)
            {
                this.SetPoint = SetPoint;
                this.Temp = Temp;
                this.Output = Output;
                this.V_Ad = V_Ad;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// NCard comes by value, TCard and the three shorts by ref; both card values are int, so
        /// numbers up to 2147483647 fit.
        /// </summary>
        [ProgId("CardDeletedEventArgs_NET.CardDeletedEventArgs")]
        public sealed class CardDeletedEventArgs : EventArgs
        {
            public int NCard;
            public int TCard;
            public short V_Address;
            public short Ind;
            public short Srv;

            public CardDeletedEventArgs(int NCard, ref int TCard, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.NCard = NCard;
                this.TCard = TCard;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Every handler in one raise receives this same object, so reassigning e.NCard in an
        /// earlier handler is seen by later handlers of that raise, though never by the producer's
        /// variables.
        /// </summary>
        [ProgId("CardStoredEventArgs_NET.CardStoredEventArgs")]
        public sealed class CardStoredEventArgs : EventArgs
        {
            public int NCard;
            public int TCard;
            public short V_Address;
            public short Ind;
            public short Srv;

            public CardStoredEventArgs(int NCard, ref int TCard, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.NCard = NCard;
                this.TCard = TCard;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Used by the CardEnabled event despite the Read prefix in its name; NCard by value,
        /// EndCard and the triple by ref.
        /// </summary>
        [ProgId("ReadCardEnabledEventArgs_NET.ReadCardEnabledEventArgs")]
        public sealed class ReadCardEnabledEventArgs : EventArgs
        {
            public int NCard;
            public bool EndCard;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCardEnabledEventArgs(int NCard, ref bool EndCard, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.NCard = NCard;
                this.EndCard = EndCard;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Holds a single short taken by value, so a literal can be passed for it.
        /// </summary>
        [ProgId("ReadMaxCdsEventArgs_NET.ReadMaxCdsEventArgs")]
        public sealed class ReadMaxCdsEventArgs : EventArgs
        {
            public short Index;

            public ReadMaxCdsEventArgs(short Index)
            {
                this.Index = Index;
            }
        }

        /// <summary>
        /// Data by value; Index and the triple by ref, so Index must be a short variable, not a
        /// constant.
        /// </summary>
        [ProgId("ReadActionCardEventArgs_NET.ReadActionCardEventArgs")]
        public sealed class ReadActionCardEventArgs : EventArgs
        {
            public string Data;
            public short Index;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadActionCardEventArgs(string Data, ref short Index, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Data = Data;
                this.Index = Index;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// The constructor copies values only, so the object stays valid after the producer's
        /// variables go out of scope or change.
        /// </summary>
        [ProgId("ReadConfigOEventArgs_NET.ReadConfigOEventArgs")]
        public sealed class ReadConfigOEventArgs : EventArgs
        {
            public string Data;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadConfigOEventArgs(string Data, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Data = Data;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Data is kept exactly as passed; no parsing or validation happens here, so handlers
        /// receive whatever format the producer built.
        /// </summary>
        [ProgId("ReadProgramHourEventArgs_NET.ReadProgramHourEventArgs")]
        public sealed class ReadProgramHourEventArgs : EventArgs
        {
            public string Data;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadProgramHourEventArgs(string Data, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Data = Data;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// The members are plain public fields, not properties, so Windows Forms data binding,
        /// which discovers properties, does not see them.
        /// </summary>
        [ProgId("ReadConfigFlagEventArgs_NET.ReadConfigFlagEventArgs")]
        public sealed class ReadConfigFlagEventArgs : EventArgs
        {
            public string Data;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadConfigFlagEventArgs(string Data, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Data = Data;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Data by value and the triple by ref; a ref short parameter cannot take an int variable,
        /// because ref arguments must match the parameter type exactly.
        /// </summary>
        [ProgId("ReadConfigIEventArgs_NET.ReadConfigIEventArgs")]
        public sealed class ReadConfigIEventArgs : EventArgs
        {
            public string Data;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadConfigIEventArgs(string Data, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Data = Data;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Carried by the ReadCronoB event; the delegate name uses Crono while this class uses
        /// Chrono, so tracing it means searching both spellings.
        /// </summary>
        [ProgId("ReadChronoBEventArgs_NET.ReadChronoBEventArgs")]
        public sealed class ReadChronoBEventArgs : EventArgs
        {
            public string Data;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadChronoBEventArgs(string Data, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Data = Data;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Carried by ReadCronoA; there is no ReadChronoAEventArgs, so the unsuffixed class is the
        /// A variant.
        /// </summary>
        [ProgId("ReadChronoEventArgs_NET.ReadChronoEventArgs")]
        public sealed class ReadChronoEventArgs : EventArgs
        {
            public string Data;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadChronoEventArgs(string Data, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Data = Data;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// NFrm by value, NFrmSP and the triple by ref; all five are shorts, so each argument must
        /// be a short variable.
        /// </summary>
        [ProgId("ConnectFormEventArgs_NET.ConnectFormEventArgs")]
        public sealed class ConnectFormEventArgs : EventArgs
        {
            public short NFrm;
            public short NFrmSP;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ConnectFormEventArgs(short NFrm, ref short NFrmSP, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.NFrm = NFrm;
                this.NFrmSP = NFrmSP;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Msg by value; Code and XSCode are ints passed by ref and copied once, so later changes
        /// to the producer's Code do not reach e.Code.
        /// </summary>
        [ProgId("XMESSAGEEventArgs_NET.XMESSAGEEventArgs")]
        public sealed class XMESSAGEEventArgs : EventArgs
        {
            public string Msg;
            public int Code;
            public int XSCode;
            public short V_Address;
            public short Ind;
            public short Srv;

            public XMESSAGEEventArgs(string Msg, ref int Code, ref int XSCode, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Msg = Msg;
                this.Code = Code;
                this.XSCode = XSCode;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// xHour and xDate stay strings; nothing here turns them into DateTime, so handlers must
        /// parse and validate them.
        /// </summary>
        [ProgId("ReadClockEventArgs_NET.ReadClockEventArgs")]
        public sealed class ReadClockEventArgs : EventArgs
        {
            public string xHour;
            public string xDate;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadClockEventArgs(string xHour, ref string xDate, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.xHour = xHour;
                this.xDate = xDate;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// CodeI is an int taken by value and the trailing shorts by ref; five classes share this
        /// CodeI-plus-triple shape, for TascaA, TascaB, A, B and CDS.
        /// </summary>
        [ProgId("ReadCodeImpTascaBEventArgs_NET.ReadCodeImpTascaBEventArgs")]
        public sealed class ReadCodeImpTascaBEventArgs : EventArgs
        {
            public int CodeI;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCodeImpTascaBEventArgs(int CodeI, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.CodeI = CodeI;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        [ProgId("ReadCodeImpTascaAEventArgs_NET.ReadCodeImpTascaAEventArgs")]
        public sealed class ReadCodeImpTascaAEventArgs : EventArgs
        {
            public int CodeI;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCodeImpTascaAEventArgs(int CodeI, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.CodeI = CodeI;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        [ProgId("ReadCodeImpBEventArgs_NET.ReadCodeImpBEventArgs")]
        public sealed class ReadCodeImpBEventArgs : EventArgs
        {
            public int CodeI;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCodeImpBEventArgs(int CodeI, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.CodeI = CodeI;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        [ProgId("ReadCodeImpAEventArgs_NET.ReadCodeImpAEventArgs")]
        public sealed class ReadCodeImpAEventArgs : EventArgs
        {
            public int CodeI;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCodeImpAEventArgs(int CodeI, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.CodeI = CodeI;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        [ProgId("ReadCodeImpCDSEventArgs_NET.ReadCodeImpCDSEventArgs")]
        public sealed class ReadCodeImpCDSEventArgs : EventArgs
        {
            public int CodeI;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCodeImpCDSEventArgs(int CodeI, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.CodeI = CodeI;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Only the triple, and V_Address is taken by value here, unlike most classes where it is
        /// by ref, so a constant address can be passed.
        /// </summary>
        [ProgId("BrodcastEventArgs_NET.BrodcastEventArgs")]
        public sealed class BrodcastEventArgs : EventArgs
        {
            public short V_Address;
            public short Ind;
            public short Srv;

            public BrodcastEventArgs(short V_Address, ref short Ind, ref short Srv)
            {
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// value is an int by value; Alarm and FaultSensor are bools by ref, so the producer needs
        /// bool variables for them.
        /// </summary>
        [ProgId("ReadAIRQualityEventArgs_NET.ReadAIRQualityEventArgs")]
        public sealed class ReadAIRQualityEventArgs : EventArgs
        {
            public int value;
            public bool Alarm;
            public bool FaultSensor;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadAIRQualityEventArgs(int value, ref bool Alarm, ref bool FaultSensor, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.value = value;
                this.Alarm = Alarm;
                this.FaultSensor = FaultSensor;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// DeltaValue by value and Interval by ref, both int, so no narrowing happens when they are
        /// copied.
        /// </summary>
        [ProgId("ReadConfigMSQEventArgs_NET.ReadConfigMSQEventArgs")]
        public sealed class ReadConfigMSQEventArgs : EventArgs
        {
            public int DeltaValue;
            public int Interval;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadConfigMSQEventArgs(int DeltaValue, ref int Interval, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.DeltaValue = DeltaValue;
                this.Interval = Interval;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Mode is an int here, while ReaderModeEventArgs and ReaderLightDimmerEventArgs store Mode
        /// as a short, so one handler cannot treat all Mode fields alike without conversion.
        /// </summary>
        [ProgId("ReadCnfBuzzerPRXEventArgs_NET.ReadCnfBuzzerPRXEventArgs")]
        public sealed class ReadCnfBuzzerPRXEventArgs : EventArgs
        {
            public int Mode;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCnfBuzzerPRXEventArgs(int Mode, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Mode = Mode;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Mode by value, value by ref, both int.
        /// </summary>
        [ProgId("ReadCnfOnLinePRXEventArgs_NET.ReadCnfOnLinePRXEventArgs")]
        public sealed class ReadCnfOnLinePRXEventArgs : EventArgs
        {
            public int Mode;
            public int value;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCnfOnLinePRXEventArgs(int Mode, ref int value, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Mode = Mode;
                this.value = value;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Set_Low by value and Set_High by ref; the constructor does not compare them, so a
        /// reversed range is stored as given.
        /// </summary>
        [ProgId("ReadRangePassCSPEventArgs_NET.ReadRangePassCSPEventArgs")]
        public sealed class ReadRangePassCSPEventArgs : EventArgs
        {
            public int Set_Low;
            public int Set_High;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadRangePassCSPEventArgs(int Set_Low, ref int Set_High, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Set_Low = Set_Low;
                this.Set_High = Set_High;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        [ProgId("ReadTypeCardCSPEventArgs_NET.ReadTypeCardCSPEventArgs")]
        public sealed class ReadTypeCardCSPEventArgs : EventArgs
        {
            public int value;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadTypeCardCSPEventArgs(int value, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.value = value;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// The temperatures are strings, and parsing them depends on culture: "21,5" parses as 21.5
        /// under an Italian culture but as 215 under the invariant culture, where the comma counts
        /// as a thousands separator.
        /// </summary>
        [ProgId("ReadInternalTempEventArgs_NET.ReadInternalTempEventArgs")]
        public sealed class ReadInternalTempEventArgs : EventArgs
        {
            public short Index;
            public string InternalTemp;
            public string InstantTemp;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadInternalTempEventArgs(short Index, ref string InternalTemp, ref string InstantTemp, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Index = Index;
                this.InternalTemp = InternalTemp;
                this.InstantTemp = InstantTemp;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Index by value and Msg by ref; Msg is stored as the same string reference.
        /// </summary>
        [ProgId("DisplayReadEventArgs_NET.DisplayReadEventArgs")]
        public sealed class DisplayReadEventArgs : EventArgs
        {
            public short Index;
            public string Msg;
            public short V_Address;
            public short Ind;
            public short Srv;

            public DisplayReadEventArgs(short Index, ref string Msg, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Index = Index;
                this.Msg = Msg;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// F1 comes by value and F2 to F4 by ref, so the four flags are passed two different ways
        /// even though they are stored alike.
        /// </summary>
        [ProgId("DSPSwitchStatusEventArgs_NET.DSPSwitchStatusEventArgs")]
        public sealed class DSPSwitchStatusEventArgs : EventArgs
        {
            public bool F1;
            public bool F2;
            public bool F3;
            public bool F4;
            public string Mode;
            public short V_Address;
            public short Ind;
            public short Srv;

            public DSPSwitchStatusEventArgs(bool F1, ref bool F2, ref bool F3, ref bool F4, ref string Mode, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.F1 = F1;
                this.F2 = F2;
                this.F3 = F3;
                this.F4 = F4;
                this.Mode = Mode;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// value is a string, while ReadAutoEstInvHPEventArgs stores Value as a short, so a handler
        /// shared across them must convert.
        /// </summary>
        [ProgId("ReadAutoEstInvBEventArgs_NET.ReadAutoEstInvBEventArgs")]
        public sealed class ReadAutoEstInvBEventArgs : EventArgs
        {
            public string value;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadAutoEstInvBEventArgs(string value, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.value = value;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        [ProgId("ReadAutoEstInvEventArgs_NET.ReadAutoEstInvEventArgs")]
        public sealed class ReadAutoEstInvEventArgs : EventArgs
        {
            public string value;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadAutoEstInvEventArgs(string value, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.value = value;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Eleven shorts; Reader comes by value and the other ten by ref, so the producer needs ten
        /// short variables in the right order, and two of them swapped still compile.
        /// </summary>
        [ProgId("CardErrorEventArgs_NET.CardErrorEventArgs")]
        public sealed class CardErrorEventArgs : EventArgs
        {
            public short Reader;
            public short Valid_Card;
            public short Card_Expired;
            public short Card_Disabled;
            public short Reader_Disabled;
            public short Busy_Room;
            public short Out_Time;
            public short Flag24h;
            public short V_Address;
            public short Ind;
            public short Srv;

            public CardErrorEventArgs(short Reader, ref short Valid_Card, ref short Card_Expired, ref short Card_Disabled, ref short Reader_Disabled, ref short Busy_Room, ref short Out_Time, ref short Flag24h, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Reader = Reader;
                this.Valid_Card = Valid_Card;
                this.Card_Expired = Card_Expired;
                this.Card_Disabled = Card_Disabled;
                this.Reader_Disabled = Reader_Disabled;
                this.Busy_Room = Busy_Room;
                this.Out_Time = Out_Time;
                this.Flag24h = Flag24h;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Only Reader is by value; Card and CodeI are ints, Level and Band shorts, and both clock
        /// values strings.
        /// </summary>
        [ProgId("ReadCardEventArgs_NET.ReadCardEventArgs")]
        public sealed class ReadCardEventArgs : EventArgs
        {
            public short Reader;
            public int Card;
            public short Level;
            public string ClockExpir;
            public int CodeI;
            public string ClockPassage;
            public short Band;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadCardEventArgs(short Reader, ref int Card, ref short Level, ref string ClockExpir, ref int CodeI, ref string ClockPassage, ref short Band, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Reader = Reader;
                this.Card = Card;
                this.Level = Level;
                this.ClockExpir = ClockExpir;
                this.CodeI = CodeI;
                this.ClockPassage = ClockPassage;
                this.Band = Band;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Reader plus the triple, the same shape as the CardPasswordError, CardReadError and
        /// CardPresent args.
        /// </summary>
        [ProgId("ReaderPasswordErrorEventArgs_NET.ReaderPasswordErrorEventArgs")]
        public sealed class ReaderPasswordErrorEventArgs : EventArgs
        {
            public short Reader;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReaderPasswordErrorEventArgs(short Reader, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Reader = Reader;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Reader by value and CodeI, an int, by ref.
        /// </summary>
        [ProgId("CardCodeIErrorEventArgs_NET.CardCodeIErrorEventArgs")]
        public sealed class CardCodeIErrorEventArgs : EventArgs
        {
            public short Reader;
            public int CodeI;
            public short V_Address;
            public short Ind;
            public short Srv;

            public CardCodeIErrorEventArgs(short Reader, ref int CodeI, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Reader = Reader;
                this.CodeI = CodeI;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        [ProgId("CardPasswordErrorEventArgs_NET.CardPasswordErrorEventArgs")]
        public sealed class CardPasswordErrorEventArgs : EventArgs
        {
            public short Reader;
            public short V_Address;
            public short Ind;
            public short Srv;

            public CardPasswordErrorEventArgs(short Reader, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Reader = Reader;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        [ProgId("CardReadErrorEventArgs_NET.CardReadErrorEventArgs")]
        public sealed class CardReadErrorEventArgs : EventArgs
        {
            public short Reader;
            public short V_Address;
            public short Ind;
            public short Srv;

            public CardReadErrorEventArgs(short Reader, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Reader = Reader;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        [ProgId("CardPresentEventArgs_NET.CardPresentEventArgs")]
        public sealed class CardPresentEventArgs : EventArgs
        {
            public short Reader;
            public short V_Address;
            public short Ind;
            public short Srv;

            public CardPresentEventArgs(short Reader, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Reader = Reader;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Mode, xTime and LowLight are shorts, and only Mode is by value.
        /// </summary>
        [ProgId("ReaderLightDimmerEventArgs_NET.ReaderLightDimmerEventArgs")]
        public sealed class ReaderLightDimmerEventArgs : EventArgs
        {
            public short Mode;
            public short xTime;
            public short LowLight;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReaderLightDimmerEventArgs(short Mode, ref short xTime, ref short LowLight, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Mode = Mode;
                this.xTime = xTime;
                this.LowLight = LowLight;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// CardLowLimit and CardHighLimit are ints, wider than the short Mode and xTime, and are
        /// stored without any check that low is below high.
        /// </summary>
        [ProgId("ReaderModeFaultOnLineEventArgs_NET.ReaderModeFaultOnLineEventArgs")]
        public sealed class ReaderModeFaultOnLineEventArgs : EventArgs
        {
            public short Mode;
            public short xTime;
            public int CardLowLimit;
            public int CardHighLimit;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReaderModeFaultOnLineEventArgs(short Mode, ref short xTime, ref int CardLowLimit, ref int CardHighLimit, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Mode = Mode;
                this.xTime = xTime;
                this.CardLowLimit = CardLowLimit;
                this.CardHighLimit = CardHighLimit;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Reader by value; Mode and xTime by ref.
        /// </summary>
        [ProgId("ReaderModeEventArgs_NET.ReaderModeEventArgs")]
        public sealed class ReaderModeEventArgs : EventArgs
        {
            public short Reader;
            public short Mode;
            public short xTime;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReaderModeEventArgs(short Reader, ref short Mode, ref short xTime, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Reader = Reader;
                this.Mode = Mode;
                this.xTime = xTime;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Fifteen shorts, ModeI by value and fourteen by ref; the field TMaxIntesity keeps that
        /// spelling, so handlers must use it as written.
        /// </summary>
        [ProgId("ReadConfigTermoBEventArgs_NET.ReadConfigTermoBEventArgs")]
        public sealed class ReadConfigTermoBEventArgs : EventArgs
        {
            public short ModeI;
            public short Intensity;
            public short TMaxIntesity;
            public short ModeWin;
            public short MaxSpeedFan;
            public short NotWin;
            public short ModeEV;
            public short GainP;
            public short GainI;
            public short IntervalPI;
            public short OutMode;
            public short RegMode;
            public short V_Ad;
            public short Ind;
            public short Srv;

            public ReadConfigTermoBEventArgs(short ModeI, ref short Intensity, ref short TMaxIntesity, ref short ModeWin, ref short MaxSpeedFan, ref short NotWin, ref short ModeEV, ref short GainP, ref short GainI, ref short IntervalPI, ref short OutMode, ref short RegMode, ref short V_Ad, ref short Ind, ref short Srv)
            {
                this.ModeI = ModeI;
                this.Intensity = Intensity;
                this.TMaxIntesity = TMaxIntesity;
                this.ModeWin = ModeWin;
                this.MaxSpeedFan = MaxSpeedFan;
                this.NotWin = NotWin;
                this.ModeEV = ModeEV;
                this.GainP = GainP;
                this.GainI = GainI;
                this.IntervalPI = IntervalPI;
                this.OutMode = OutMode;
                this.RegMode = RegMode;
                this.V_Ad = V_Ad;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Same fifteen shorts as the B class; GainP and GainI are shorts, so they cannot hold
        /// fractional gains.
        /// </summary>
        [ProgId("ReadConfigTermoEventArgs_NET.ReadConfigTermoEventArgs")]
        public sealed class ReadConfigTermoEventArgs : EventArgs
        {
            public short ModeI;
            public short Intensity;
            public short TMaxIntesity;
            public short ModeWin;
            public short MaxSpeedFan;
            public short NotWin;
            public short ModeEV;
            public short GainP;
            public short GainI;
            public short IntervalPI;
            public short OutMode;
            public short RegMode;
            public short V_Ad;
            public short Ind;
            public short Srv;

            public ReadConfigTermoEventArgs(short ModeI, ref short Intensity, ref short TMaxIntesity, ref short ModeWin, ref short MaxSpeedFan, ref short NotWin, ref short ModeEV, ref short GainP, ref short GainI, ref short IntervalPI, ref short OutMode, ref short RegMode, ref short V_Ad, ref short Ind, ref short Srv)
            {
                this.ModeI = ModeI;
                this.Intensity = Intensity;
                this.TMaxIntesity = TMaxIntesity;
                this.ModeWin = ModeWin;
                this.MaxSpeedFan = MaxSpeedFan;
                this.NotWin = NotWin;
                this.ModeEV = ModeEV;
                this.GainP = GainP;
                this.GainI = GainI;
                this.IntervalPI = IntervalPI;
                this.OutMode = OutMode;
                this.RegMode = RegMode;
                this.V_Ad = V_Ad;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// TempMax is a short by value, the rest by ref; same shape as HighMaintRegAEventArgs.
        /// </summary>
        [ProgId("HighMaintRegBEventArgs_NET.HighMaintRegBEventArgs")]
        public sealed class HighMaintRegBEventArgs : EventArgs
        {
            public short TempMax;
            public short V_Address;
            public short Ind;
            public short Srv;

            public HighMaintRegBEventArgs(short TempMax, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.TempMax = TempMax;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        [ProgId("HighMaintRegAEventArgs_NET.HighMaintRegAEventArgs")]
        public sealed class HighMaintRegAEventArgs : EventArgs
        {
            public short TempMax;
            public short V_Address;
            public short Ind;
            public short Srv;

            public HighMaintRegAEventArgs(short TempMax, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.TempMax = TempMax;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// TempActual is the only float and the only by-value parameter; the thirteen shorts after
        /// it are by ref.
        /// </summary>
        [ProgId("StatusTermoregBEventArgs_NET.StatusTermoregBEventArgs")]
        public sealed class StatusTermoregBEventArgs : EventArgs
        {
            public float TempActual;
            public short LocalSet;
            public short WithClient;
            public short WithoutClient;
            public short AntiFreeze;
            public short TempMax;
            public short TempMin;
            public short FanFunction;
            public short Flag;
            public short SpeedFan;
            public short Output;
            public short V_Address;
            public short Ind;
            public short Srv;

            public StatusTermoregBEventArgs(float TempActual, ref short LocalSet, ref short WithClient, ref short WithoutClient, ref short AntiFreeze, ref short TempMax, ref short TempMin, ref short FanFunction, ref short Flag, ref short SpeedFan, ref short Output, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.TempActual = TempActual;
                this.LocalSet = LocalSet;
                this.WithClient = WithClient;
                this.WithoutClient = WithoutClient;
                this.AntiFreeze = AntiFreeze;
                this.TempMax = TempMax;
                this.TempMin = TempMin;
                this.FanFunction = FanFunction;
                this.Flag = Flag;
                this.SpeedFan = SpeedFan;
                this.Output = Output;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Register by value and Value by ref; the event that carries it is Read_Dimmer, with an
        /// underscore.
        /// </summary>
        [ProgId("ReadDimmerEventArgs_NET.ReadDimmerEventArgs")]
        public sealed class ReadDimmerEventArgs : EventArgs
        {
            public short Register;
            public short Value;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadDimmerEventArgs(short Register, ref short Value, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Register = Register;
                this.Value = Value;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Same fourteen-field layout and passing as StatusTermoregBEventArgs: float TempActual by
        /// value, thirteen shorts by ref.
        /// </summary>
        [ProgId("StatusTermoregEventArgs_NET.StatusTermoregEventArgs")]
        public sealed class StatusTermoregEventArgs : EventArgs
        {
            public float TempActual;
            public short LocalSet;
            public short WithClient;
            public short WithoutClient;
            public short AntiFreeze;
            public short TempMax;
            public short TempMin;
            public short FanFunction;
            public short Flag;
            public short SpeedFan;
            public short Output;
            public short V_Address;
            public short Ind;
            public short Srv;

            public StatusTermoregEventArgs(float TempActual, ref short LocalSet, ref short WithClient, ref short WithoutClient, ref short AntiFreeze, ref short TempMax, ref short TempMin, ref short FanFunction, ref short Flag, ref short SpeedFan, ref short Output, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.TempActual = TempActual;
                this.LocalSet = LocalSet;
                this.WithClient = WithClient;
                this.WithoutClient = WithoutClient;
                this.AntiFreeze = AntiFreeze;
                this.TempMax = TempMax;
                this.TempMin = TempMin;
                this.FanFunction = FanFunction;
                this.Flag = Flag;
                this.SpeedFan = SpeedFan;
                this.Output = Output;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// MasterIO, SlaveIO and TempActual come by value and the other thirteen by ref.
        /// </summary>
        [ProgId("StatusTermoregHPEventArgs_NET.StatusTermoregHPEventArgs")]
        public sealed class StatusTermoregHPEventArgs : EventArgs
        {
            public short MasterIO;
            public short SlaveIO;
            public float TempActual;
            public short LocalSet;
            public short WithClient;
            public short WithoutClient;
            public short AntiFreeze;
            public short TempMax;
            public short TempMin;
            public short FanFunction;
            public short Flag;
            public short SpeedFan;
            public short Output;
            public short V_Address;
            public short Ind;
            public short Srv;

            public StatusTermoregHPEventArgs(short MasterIO, short SlaveIO, float TempActual, ref short LocalSet, ref short WithClient, ref short WithoutClient, ref short AntiFreeze, ref short TempMax, ref short TempMin, ref short FanFunction, ref short Flag, ref short SpeedFan, ref short Output, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.MasterIO = MasterIO;
                this.SlaveIO = SlaveIO;
                this.TempActual = TempActual;
                this.LocalSet = LocalSet;
                this.WithClient = WithClient;
                this.WithoutClient = WithoutClient;
                this.AntiFreeze = AntiFreeze;
                this.TempMax = TempMax;
                this.TempMin = TempMin;
                this.FanFunction = FanFunction;
                this.Flag = Flag;
                this.SpeedFan = SpeedFan;
                this.Output = Output;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Stores the caller's array reference, not a copy: a handler that writes e.Data[0] changes
        /// the producer's array as well, and a null argument gives a null Data.
        /// </summary>
        [ProgId("HPStatusEventArgs_NET.HPStatusEventArgs")]
        public sealed class HPStatusEventArgs : EventArgs
        {
            public long[] Data;

            public HPStatusEventArgs(long[] Data)
            {
                this.Data = Data;
            }
        }

        /// <summary>
        /// MasterIO, SlaveIO and SetPoint by value; Temp, a float, and Output with the triple by
        /// ref.
        /// </summary>
        [ProgId("MonitorTermoHPEventArgs_NET.MonitorTermoHPEventArgs")]
        public sealed class MonitorTermoHPEventArgs : EventArgs
        {
            public short MasterIO;
            public short SlaveIO;
            public short SetPoint;
            public float Temp;
            public short Output;
            public short V_Address;
            public short Ind;
            public short Srv;

            public MonitorTermoHPEventArgs(short MasterIO, short SlaveIO, short SetPoint, ref float Temp, ref short Output, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.MasterIO = MasterIO;
                this.SlaveIO = SlaveIO;
                this.SetPoint = SetPoint;
                this.Temp = Temp;
                this.Output = Output;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// RH and the master/slave pair by value, only the triple by ref.
        /// </summary>
        [ProgId("RHumidityHPEventArgs_NET.RHumidityHPEventArgs")]
        public sealed class RHumidityHPEventArgs : EventArgs
        {
            public short MasterIO;
            public short SlaveIO;
            public short RH;
            public short V_Address;
            public short Ind;
            public short Srv;

            public RHumidityHPEventArgs(short MasterIO, short SlaveIO, short RH, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.MasterIO = MasterIO;
                this.SlaveIO = SlaveIO;
                this.RH = RH;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// MasterIO, SlaveIO and the short Value by value, only the triple by ref.
        /// </summary>
        [ProgId("ReadAutoEstInvHPEventArgs_NET.ReadAutoEstInvHPEventArgs")]
        public sealed class ReadAutoEstInvHPEventArgs : EventArgs
        {
            public short MasterIO;
            public short SlaveIO;
            public short Value;
            public short V_Address;
            public short Ind;
            public short Srv;

            public ReadAutoEstInvHPEventArgs(short MasterIO, short SlaveIO, short Value, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.MasterIO = MasterIO;
                this.SlaveIO = SlaveIO;
                this.Value = Value;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Data, MasterIO and SlaveIO by value, only the triple by ref.
        /// </summary>
        [ProgId("HPReadChronoEventArgs_NET.HPReadChronoEventArgs")]
        public sealed class HPReadChronoEventArgs : EventArgs
        {
            public string Data;
            public short MasterIO;
            public short SlaveIO;
            public short V_Address;
            public short Ind;
            public short Srv;

            public HPReadChronoEventArgs(string Data, short MasterIO, short SlaveIO, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.Data = Data;
                this.MasterIO = MasterIO;
                this.SlaveIO = SlaveIO;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Ten arguments by value and only the triple by ref. The parameter level fills Level, and
        /// OptValue2 fills the field spelled Optvalue2, so consumers must use that lower-case v.
        /// </summary>
        [ProgId("InCardEventArgs_NET.InCardEventArgs")]
        public sealed class InCardEventArgs : EventArgs
        {
            public short MasterIO;
            public short SlaveIO;
            public int CodeImp;
            public int NumCard;
            public short Level;
            public string DataScad;
            public string HourScad;
            public short Timeframes;
            public int OptValue1;
            public int Optvalue2;
            public short V_Address;
            public short Ind;
            public short Srv;

            public InCardEventArgs(short MasterIO, short SlaveIO, int CodeImp, int NumCard, short level, string DataScad, string HourScad, short Timeframes, int OptValue1, int OptValue2, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.MasterIO = MasterIO;
                this.SlaveIO = SlaveIO;
                this.CodeImp = CodeImp;
                this.NumCard = NumCard;
                Level = level;
                this.DataScad = DataScad;
                this.HourScad = HourScad;
                this.Timeframes = Timeframes;
                this.OptValue1 = OptValue1;
                Optvalue2 = OptValue2;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Same fields and passing as InCardEventArgs, including the Optvalue2 spelling.
        /// </summary>
        [ProgId("OutCardEventArgs_NET.OutCardEventArgs")]
        public sealed class OutCardEventArgs : EventArgs
        {
            public short MasterIO;
            public short SlaveIO;
            public int CodeImp;
            public int NumCard;
            public short Level;
            public string DataScad;
            public string HourScad;
            public short Timeframes;
            public int OptValue1;
            public int Optvalue2;
            public short V_Address;
            public short Ind;
            public short Srv;

            public OutCardEventArgs(short MasterIO, short SlaveIO, int CodeImp, int NumCard, short level, string DataScad, string HourScad, short Timeframes, int OptValue1, int OptValue2, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.MasterIO = MasterIO;
                this.SlaveIO = SlaveIO;
                this.CodeImp = CodeImp;
                this.NumCard = NumCard;
                Level = level;
                this.DataScad = DataScad;
                this.HourScad = HourScad;
                this.Timeframes = Timeframes;
                this.OptValue1 = OptValue1;
                Optvalue2 = OptValue2;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// InCardEventArgs without the master/slave pair: eight values by value and the triple by
        /// ref.
        /// </summary>
        [ProgId("InCardBEventArgs_NET.InCardBEventArgs")]
        public sealed class InCardBEventArgs : EventArgs
        {
            public int CodeImp;
            public int NumCard;
            public short Level;
            public string DataScad;
            public string HourScad;
            public short Timeframes;
            public int OptValue1;
            public int Optvalue2;
            public short V_Address;
            public short Ind;
            public short Srv;

            public InCardBEventArgs(int CodeImp, int NumCard, short level, string DataScad, string HourScad, short Timeframes, int OptValue1, int OptValue2, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.CodeImp = CodeImp;
                this.NumCard = NumCard;
                Level = level;
                this.DataScad = DataScad;
                this.HourScad = HourScad;
                this.Timeframes = Timeframes;
                this.OptValue1 = OptValue1;
                Optvalue2 = OptValue2;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Same eleven fields and passing as InCardBEventArgs.
        /// </summary>
        [ProgId("OutCardBEventArgs_NET.OutCardBEventArgs")]
        public sealed class OutCardBEventArgs : EventArgs
        {
            public int CodeImp;
            public int NumCard;
            public short Level;
            public string DataScad;
            public string HourScad;
            public short Timeframes;
            public int OptValue1;
            public int Optvalue2;
            public short V_Address;
            public short Ind;
            public short Srv;

            public OutCardBEventArgs(int CodeImp, int NumCard, short level, string DataScad, string HourScad, short Timeframes, int OptValue1, int OptValue2, ref short V_Address, ref short Ind, ref short Srv)
            {
                this.CodeImp = CodeImp;
                this.NumCard = NumCard;
                Level = level;
                this.DataScad = DataScad;
                this.HourScad = HourScad;
                this.Timeframes = Timeframes;
                this.OptValue1 = OptValue1;
                Optvalue2 = OptValue2;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// Everything up to V_Address is by value and only Ind and Srv by ref. The pair is named
        /// Master and Slave, and the date field is XDate with a capital X, while
        /// ReadLogCardEventArgs spells it xDate.
        /// </summary>
        [ProgId("HPReadLogCardEventArgs_NET.OutCardBEventArgs")]
        public sealed class HPReadLogCardEventArgs : EventArgs
        {
            public short Master;
            public short Slave;
            public int Card;
            public int data;
            public int Status;
            public string xHour;
            public string XDate;
            public bool EndCard;
            public short V_Address;
            public short Ind;
            public short Srv;

            public HPReadLogCardEventArgs(short Master, short slave, int Card, int data, int Status, string xHour, string XDate, bool EndCard, short V_Address, ref short Ind, ref short Srv)
            {
                this.Master = Master;
                Slave = slave;
                this.Card = Card;
                this.data = data;
                this.Status = Status;
                this.xHour = xHour;
                this.XDate = XDate;
                this.EndCard = EndCard;
                this.V_Address = V_Address;
                this.Ind = Ind;
                this.Srv = Srv;
            }
        }

        /// <summary>
        /// The delegate types are nested in XCommNet, so outside code names them
        /// XCommNet.BrodcastEventHandler and so on; a method matches one if its second parameter is
        /// that exact args type or a base type of it, such as EventArgs.
        /// </summary>
        public delegate void BrodcastEventHandler(object Sender, BrodcastEventArgs e);
        public delegate void CardCodeIErrorEventHandler(object Sender, CardCodeIErrorEventArgs e);
        public delegate void CardDeletedEventHandler(object Sender, CardDeletedEventArgs e);
        /// <summary>
        /// CardEnabled's delegate takes ReadCardEnabledEventArgs; there is no CardEnabledEventArgs.
        /// </summary>
        public delegate void CardEnabledEventHandler(object Sender, ReadCardEnabledEventArgs e);
        public delegate void CardErrorEventHandler(object Sender, CardErrorEventArgs e);
        public delegate void CardPasswordErrorEventHandler(object Sender, CardPasswordErrorEventArgs e);
        public delegate void CardPresentEventHandler(object Sender, CardPresentEventArgs e);
        public delegate void CardReadErrorEventHandler(object Sender, CardReadErrorEventArgs e);
        public delegate void CardStoredEventHandler(object Sender, CardStoredEventArgs e);
        public delegate void ConnectFormEventHandler(object Sender, ConnectFormEventArgs e);

        /// <summary>
        /// A value type of three decimals; decimal keeps decimal fractions exact, so adding 0.1 ten
        /// times gives exactly 1.0, where double gives 0.9999999999999999. As a struct,
        /// Contatori[i, j].value1 += x updates the array element in place, but copying an element
        /// to a local and changing the local leaves the array untouched.
        /// </summary>
        private struct Counter
        {
            public decimal value1;
            public decimal value2;
            public decimal value3;
        }

        public delegate void DSPSwitchStatusEventHandler(object Sender, DSPSwitchStatusEventArgs e);
        public delegate void DisplayReadEventHandler(object Sender, DisplayReadEventArgs e);
        public delegate void HPReadChronoEventHandler(object Sender, HPReadChronoEventArgs e);
        public delegate void HPReadLogCardEventHandler(object Sender, HPReadLogCardEventArgs e);
        public delegate void HPStatusEventHandler(object Sender, HPStatusEventArgs e);
        public delegate void HighMaintRegAEventHandler(object Sender, HighMaintRegAEventArgs e);
        public delegate void HighMaintRegBEventHandler(object Sender, HighMaintRegBEventArgs e);
        public delegate void InCardBEventHandler(object Sender, InCardBEventArgs e);
        public delegate void InCardEventHandler(object Sender, InCardEventArgs e);
        public delegate void MonitorTermoHPEventHandler(object Sender, MonitorTermoHPEventArgs e);
        public delegate void MonitorTermoregBEventHandler(object Sender, MonitorTermoregBEventArgs e);
        public delegate void MonitorTermoregEventHandler(object Sender, MonitorTermoregEventArgs e);
        public delegate void OutCardBEventHandler(object Sender, OutCardBEventArgs e);
        public delegate void OutCardEventHandler(object Sender, OutCardEventArgs e);
        public delegate void RHumidityBEventHandler(object Sender, RHumidityBEventArgs e);
        public delegate void RHumidityEventHandler(object Sender, RHumidityEventArgs e);
        public delegate void RHumidityHPEventHandler(object Sender, RHumidityHPEventArgs e);
        public delegate void ReadAIRQualityEventHandler(object Sender, ReadAIRQualityEventArgs e);
        public delegate void ReadActionCardEventHandler(object Sender, ReadActionCardEventArgs e);
        public delegate void ReadAutoEstInvBEventHandler(object Sender, ReadAutoEstInvBEventArgs e);
        public delegate void ReadAutoEstInvEventHandler(object Sender, ReadAutoEstInvEventArgs e);
        public delegate void ReadAutoEstInvHPEventHandler(object Sender, ReadAutoEstInvHPEventArgs e);
        public delegate void ReadCardEventHandler(object Sender, ReadCardEventArgs e);
        public delegate void ReadClockEventHandler(object Sender, ReadClockEventArgs e);
        public delegate void ReadCnfBuzzerPRXEventHandler(object Sender, ReadCnfBuzzerPRXEventArgs e);
        public delegate void ReadCnfFilterEventHandler(object Sender, ReadCnfFilterEventArgs e);
        public delegate void ReadCnfOnLinePRXEventHandler(object Sender, ReadCnfOnLinePRXEventArgs e);
        public delegate void ReadCnfPrescalerEventHandler(object Sender, ReadCnfPrescalerEventArgs e);
        /// <summary>
        /// ReadCodImpA and ReadCodImpB drop the e from Code in their delegate names, while their
        /// args classes are ReadCodeImpAEventArgs and ReadCodeImpBEventArgs.
        /// </summary>
        public delegate void ReadCodImpAEventHandler(object Sender, ReadCodeImpAEventArgs e);
        public delegate void ReadCodImpBEventHandler(object Sender, ReadCodeImpBEventArgs e);
        public delegate void ReadCodeImpCDSEventHandler(object Sender, ReadCodeImpCDSEventArgs e);
        public delegate void ReadCodeImpTascaAEventHandler(object Sender, ReadCodeImpTascaAEventArgs e);
        public delegate void ReadCodeImpTascaBEventHandler(object Sender, ReadCodeImpTascaBEventArgs e);
        public delegate void ReadConfigFlagEventHandler(object Sender, ReadConfigFlagEventArgs e);
        public delegate void ReadConfigIEventHandler(object Sender, ReadConfigIEventArgs e);
        public delegate void ReadConfigMSQEventHandler(object Sender, ReadConfigMSQEventArgs e);
        public delegate void ReadConfigOEventHandler(object Sender, ReadConfigOEventArgs e);
        public delegate void ReadConfigTermoBEventHandler(object Sender, ReadConfigTermoBEventArgs e);
        public delegate void ReadConfigTermoEventHandler(object Sender, ReadConfigTermoEventArgs e);
        public delegate void ReadCronoAEventHandler(object Sender, ReadChronoEventArgs e);
        public delegate void ReadCronoBEventHandler(object Sender, ReadChronoBEventArgs e);
        public delegate void ReadInternalTempEventHandler(object Sender, ReadInternalTempEventArgs e);
        public delegate void ReadLogCardEventHandler(object Sender, ReadLogCardEventArgs e);
        public delegate void ReadLogCassaforteEventHandler(object Sender, ReadLogCassaforteEventArgs e);
        public delegate void ReadMaxCdsEventHandler(object Sender, ReadMaxCdsEventArgs e);
        public delegate void ReadProgramHourEventHandler(object Sender, ReadProgramHourEventArgs e);
        public delegate void ReadRangePassCSPEventHandler(object Sender, ReadRangePassCSPEventArgs e);
        public delegate void ReadSMSEventHandler(object Sender, ReadSMSEventArgs e);
        public delegate void ReadTypeCardCSPEventHandler(object Sender, ReadTypeCardCSPEventArgs e);
        public delegate void Read_DimmerEventHandler(object Sender, ReadDimmerEventArgs e);
        public delegate void ReaderLightDimmerEventHandler(object Sender, ReaderLightDimmerEventArgs e);
        public delegate void ReaderModeEventHandler(object Sender, ReaderModeEventArgs e);
        public delegate void ReaderModeFaultOnLineEventHandler(object Sender, ReaderModeFaultOnLineEventArgs e);
        public delegate void ReaderPasswordErrorEventHandler(object Sender, ReaderPasswordErrorEventArgs e);
        public delegate void SMSCommandLevel2EventHandler(object Sender, SMSCommandLevel2EventArgs e);
        public delegate void SMSCommandLevel3EventHandler(object Sender, SMSCommandLevel3EventArgs e);
        public delegate void StatusTermoregBEventHandler(object Sender, StatusTermoregBEventArgs e);
        public delegate void StatusTermoregEventHandler(object Sender, StatusTermoregEventArgs e);
        public delegate void StatusTermoregHPEventHandler(object Sender, StatusTermoregHPEventArgs e);
        public delegate void XMESSAGEEventHandler(object Sender, XMESSAGEEventArgs e);
        /// <summary>
        /// Takes no parameters, so a handler shared by several XCommNet instances cannot tell which
        /// one raised it; subscribing a separate lambda per control is the way to tell them apart.
        /// </summary>
        public delegate void XServerFaultEventHandler();
    }
}
