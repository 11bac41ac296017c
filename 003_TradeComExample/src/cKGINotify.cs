/*
 * Keeps the message handlers registered under one fixed key and passes each received package to
 * every one of them in order, so an exception in one handler does not stop the rest.
 */
using System;
using Package;

namespace TradeComExample {
    public class cKGINotify {
        private event Smart.OnRcvMessage_EventHandler _OnDataNotifyEvent;
        public event Smart.OnRcvMessage_EventHandler OnDataNotifyEvent {
            add {
                _OnDataNotifyEvent += value;
            }
            remove {
                _OnDataNotifyEvent -= value;
            }
        }

        private ushort _key;
        public ushort Key { get { return _key; } }

        public cKGINotify(ushort key) {
            _key = key;
        }

        public void FireNofity(object sender, PackageBase Package) {
            // Reading the event into a local first means a handler removed on another thread
            // cannot make it null between the check and the calls.
            Smart.OnRcvMessage_EventHandler notify = _OnDataNotifyEvent;
            if (notify == null) {
                return;
            }
            // Safely invoke the delegates
            Delegate[] invocationList = notify.GetInvocationList();
            // Each handler is called on its own, so the empty catch can drop one handler's
            // exception and move on to the next.
            foreach (Smart.OnRcvMessage_EventHandler handler in invocationList) {
                try {
                    handler(sender, Package);
                } catch {
                }
            }
        }
    }
}
