/*
 * There are two states, and dscSynchronizing is 0, so an unset field of this type reads as
 * synchronizing.
 */
namespace OWC10 {
    [System.Runtime.InteropServices.GuidAttribute("41F14892-25AC-487B-883F-C5E4DBE9BF27")]
    public enum SynchronizationStatus {
        
        dscSynchronizing = 0,
        
        dscSynchronizationDone = 1,
    }
}
