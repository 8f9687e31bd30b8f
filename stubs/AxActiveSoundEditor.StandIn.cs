// Stand-in for the ActiveX container's part on this platform (Mono has no COM): where no control
// can be created, the wrapper's ocx is the sound editor engine stand-in and the wrapper's own
// event multicaster is the engine's sink, in place of COM activation and the connection point.
// Compiled into the wrapper's project (AxACTIVESOUNDEDITORLib).
using Stubs;

namespace AxACTIVESOUNDEDITORLib
{
    public partial class AxActiveSoundEditor
    {
        protected override void CreateHandle()
        {
            if (!StandIn.Needed)
            {
                base.CreateHandle();
                return;
            }
            if (ocx == null)
            {
                eventMulticaster = new AxActiveSoundEditorEventMulticaster(this);
                ocx = StandIn.For<ACTIVESOUNDEDITORLib._DActiveSoundEditor>(new SoundEditorEngine(this, eventMulticaster));
            }
            StandIn.CreateWindow(this);
        }
    }
}
