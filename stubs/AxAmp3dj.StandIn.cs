// Stand-in for the ActiveX container of AxAmp3dj on this platform, which has no COM: Mono's
// AxHost.CreateHandle throws off Windows. Here CreateHandle makes the wrapper's ocx the engine
// stand-in (Amp3djEngine, through StandIn) and its own event multicaster the engine's sink, in
// place of COM activation and the connection point, and gives the control a plain window.
// On Windows the control is created as before. Compiled into AxInterop.AMP3DJLib.
using Stubs;

namespace AxAMP3DJLib
{
    public partial class AxAmp3dj
    {
        protected override void CreateHandle()
        {
            if (StandIn.Needed)
            {
                if (ocx == null)
                {
                    eventMulticaster = new AxAmp3djEventMulticaster(this);
                    ocx = StandIn.For<AMP3DJLib._DAmp3dj>(new Amp3djEngine(this, eventMulticaster));
                }
                StandIn.CreateWindow(this);
            }
            else
            {
                base.CreateHandle();
            }
        }
    }
}
