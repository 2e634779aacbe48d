/*
 * Event data carrying the integer ID given to its constructor, readable but not changeable
 * afterwards.
 */
using System;

namespace CheckMain.UI
{
    internal class DeleteEventArgs : EventArgs
    {
        int _ID;
        public DeleteEventArgs(int ID)
        {
                _ID = ID;
        }
        public int ID
        {
            get { return _ID; }
            
        }
    }
}
