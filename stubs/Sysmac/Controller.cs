// Stand-in for the outside Sysmac controller library that 006_SampleI's SAMPLEI_Util uses
// (namespaces Sysmac.Controller.Wrapper and _Controller), which cannot be had here: only the
// members SAMPLEI_Util calls. Not the library itself.

namespace Sysmac.Controller.Wrapper
{
    /// <summary>The communication link of a controller.</summary>
    public class CommController
    {
        /// <summary>Whether the link is open.</summary>
        public bool IsOpen { get; set; }
    }
}

namespace _Controller
{
    /// <summary>A controller, reached through its communication link (none when null).</summary>
    public class Controller
    {
        public Sysmac.Controller.Wrapper.CommController CommController { get; set; }
    }
}
