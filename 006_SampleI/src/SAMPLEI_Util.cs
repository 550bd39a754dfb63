/*
 * Holds a controller reference and error text, and reports whether the controller's communication
 * link is open.
 */
using System.Windows.Forms;


using Sysmac.Controller.Wrapper;
using _Controller;

namespace SampleI
{
    public class SAMPLEI_Util
    {
        #region Variables

        public string _errorMessage;
        public Controller _ctrl;

        #endregion

        #region Public_methods


        public bool isConnected()
        {
            // The checks run in order, so a null _ctrl or CommController returns false before
            // IsOpen is read.
            if (_ctrl != null &&
                _ctrl.CommController != null &&
                _ctrl.CommController.IsOpen)
                return true;
            return false;
        }



        #endregion
    }
}
