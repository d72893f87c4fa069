/* STAND-IN for the native bus-protocol library (libmbusmaster.dll) that ZenveTro's
   BusProtocolErrors calls: mbusMaster_getErrorText(code) returns UTF-16 text for each
   FTALK_* code, written from the constants' names, and an "unknown" text otherwise. */
#include <uchar.h>

const char16_t *mbusMaster_getErrorText(int errCode)
{
    switch (errCode) {
    case 0: return u"Operation was successful";
    case 1: return u"Illegal argument error";
    case 2: return u"Illegal state error";
    case 3: return u"Evaluation expired";
    case 64: return u"I/O error class";
    case 65: return u"I/O error";
    case 66: return u"Port or socket open error";
    case 67: return u"Port is already open";
    case 68: return u"TCP/IP connect error";
    case 69: return u"Remote peer closed TCP/IP connection";
    case 70: return u"Socket library error";
    case 71: return u"TCP port is already bound";
    case 72: return u"Listen failed";
    case 73: return u"File descriptors exceeded";
    case 74: return u"No permission to access port";
    case 75: return u"TCP port not available";
    case 128: return u"Bus protocol error class";
    case 129: return u"Checksum error";
    case 130: return u"Invalid frame error";
    case 131: return u"Invalid reply error";
    case 132: return u"Reply time-out";
    case 133: return u"Send time-out";
    case 160: return u"Exception response";
    case 161: return u"Illegal function exception response";
    case 162: return u"Illegal data address exception response";
    case 163: return u"Illegal data value exception response";
    case 164: return u"Slave device failure exception response";
    default: return u"Unknown error code";
    }
}
