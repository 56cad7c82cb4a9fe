/*
 * STAND-IN: a plain replacement for the controller vendor's native CndexLink.DLL, which can't be
 * had here, with only the functions GalteVik's ComCNOSAIVB6 calls (through the Declares of
 * CndexLinkUserVB6) and the setters that put E and SN values and the process mode there. It is no
 * link to a controller: it keeps one controller's state in the process (server connected,
 * sessions, PLC words, SC texts, E and SN values, process mode and status). Each call returns
 * nonzero on success and 0 on failure, with *ErrClass and *ErrNum set.
 *
 * How Mono passes the Declares' arguments: ByRef Short/Integer/Structure as plain pointers; a
 * ByVal String as a writable ANSI buffer whose changes come back; ByRef Values() As Short as a
 * pointer to a pointer to the array data. Built as libCndexLink.DLL.so (see CndexLink.targets).
 */
#include <string.h>

typedef struct { short Code; short Index; short Bit; } PLVARDESC;
typedef struct { short Mode; short status; short substatus; } PROCDATA;

/* Error classes and numbers as ComCNOsai.what_happened reads them. */
#define SESSION_CLASS 3
#define SESSION_CLOSED 10
#define NO_CALLNAME 20
#define INTERFACE_CLASS 10
#define SERVER_ALREADY_CREATED 1
#define SERVER_NOT_CREATED 3
#define INVALID_PARAMETER 4

#define MAX_SESSIONS 16
#define MAX_WORDS 4096
#define MAX_INDEX 1024
#define SC_LEN 256
#define MAX_PROC 24
#define IDLE 1

static int connected;
static int sessions[MAX_SESSIONS + 1];
static struct { short code, index, value; } words[MAX_WORDS];
static int nwords;
static char sc[MAX_INDEX][SC_LEN + 1];
static double e_vars[MAX_INDEX], sn_vars[MAX_INDEX];
static short proc_mode[MAX_PROC + 1];

static short fail(int cls, int num, int *ErrClass, int *ErrNum) { *ErrClass = cls; *ErrNum = num; return 0; }
static short ok(int *ErrClass, int *ErrNum) { *ErrClass = 0; *ErrNum = 0; return 1; }

/* 0 when the call may go on; else the failure is already set. */
static int check(short s, int *ErrClass, int *ErrNum)
{
    if (!connected) return !fail(INTERFACE_CLASS, SERVER_NOT_CREATED, ErrClass, ErrNum);
    if (s < 1 || s > MAX_SESSIONS || !sessions[s]) return !fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum);
    return 0;
}

static short *word(short code, short index, int create)
{
    for (int i = 0; i < nwords; i++)
        if (words[i].code == code && words[i].index == index) return &words[i].value;
    if (!create || nwords == MAX_WORDS) return NULL;
    words[nwords].code = code; words[nwords].index = index; words[nwords].value = 0;
    return &words[nwords++].value;
}

short ConnectServer_C(char *ServerAddress, int *ErrClass, int *ErrNum)
{
    (void)ServerAddress;
    if (connected) return fail(INTERFACE_CLASS, SERVER_ALREADY_CREATED, ErrClass, ErrNum);
    connected = 1;
    return ok(ErrClass, ErrNum);
}

short ReleaseServer_C(int *ErrClass, int *ErrNum)
{
    if (!connected) return fail(INTERFACE_CLASS, SERVER_NOT_CREATED, ErrClass, ErrNum);
    connected = 0;
    memset(sessions, 0, sizeof sessions);
    return ok(ErrClass, ErrNum);
}

short OpenSession_C(char *RemoteName, short *UserSession, int *ErrClass, int *ErrNum)
{
    (void)RemoteName;
    if (!connected) return fail(INTERFACE_CLASS, SERVER_NOT_CREATED, ErrClass, ErrNum);
    for (short s = 1; s <= MAX_SESSIONS; s++)
        if (!sessions[s]) { sessions[s] = 1; *UserSession = s; return ok(ErrClass, ErrNum); }
    return fail(SESSION_CLASS, NO_CALLNAME, ErrClass, ErrNum);
}

short CloseSession_C(short UserSession, int *ErrClass, int *ErrNum)
{
    if (check(UserSession, ErrClass, ErrNum)) return 0;
    sessions[UserSession] = 0;
    return ok(ErrClass, ErrNum);
}

short GetPLVarWord_C(short UserSession, short NumVar, PLVARDESC *VarDesc, short *Values, int *ErrClass, int *ErrNum)
{
    if (check(UserSession, ErrClass, ErrNum)) return 0;
    for (short i = 0; i < NumVar; i++) {
        short *w = word(VarDesc[i].Code, VarDesc[i].Index, 0);
        Values[i] = w ? *w : 0;
    }
    return ok(ErrClass, ErrNum);
}

/* NumVar consecutive words from the descriptor's code and index. */
short GetPLVarWord_M_C(short UserSession, short NumVar, PLVARDESC *VarDesc, short **Values, int *ErrClass, int *ErrNum)
{
    if (check(UserSession, ErrClass, ErrNum)) return 0;
    if (Values == NULL || *Values == NULL || NumVar < 1) return fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum);
    for (short i = 0; i < NumVar; i++) {
        short *w = word(VarDesc->Code, (short)(VarDesc->Index + i), 0);
        (*Values)[i] = w ? *w : 0;
    }
    return ok(ErrClass, ErrNum);
}

/* Bit 0 writes the whole word; Bit 1 to 16 sets (value nonzero) or clears bit Bit-1 of it. */
short SetPLVarWord_C(short UserSession, short NumVar, PLVARDESC *VarDesc, short *Values, int *ErrClass, int *ErrNum)
{
    if (check(UserSession, ErrClass, ErrNum)) return 0;
    for (short i = 0; i < NumVar; i++) {
        if (VarDesc[i].Bit < 0 || VarDesc[i].Bit > 16) return fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum);
        short *w = word(VarDesc[i].Code, VarDesc[i].Index, 1);
        if (w == NULL) return fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum);
        if (VarDesc[i].Bit == 0) *w = Values[i];
        else if (Values[i]) *w = (short)(*w | (1 << (VarDesc[i].Bit - 1)));
        else *w = (short)(*w & ~(1 << (VarDesc[i].Bit - 1)));
    }
    return ok(ErrClass, ErrNum);
}

/* Copies up to *Num characters into the caller's buffer, keeping the buffer's length. */
short GetVarSC_C(short UserSession, short ProcNum, short Index, short *Num, char *text, int *ErrClass, int *ErrNum)
{
    (void)ProcNum;
    if (check(UserSession, ErrClass, ErrNum)) return 0;
    if (Index < 0 || Index >= MAX_INDEX || *Num < 0) return fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum);
    size_t room = strlen(text), n = strlen(sc[Index]);
    if (n > (size_t)*Num) n = (size_t)*Num;
    if (n > room) n = room;
    memcpy(text, sc[Index], n);
    return ok(ErrClass, ErrNum);
}

short SetVarSC_C(short UserSession, short ProcNum, short Index, short Num, char *text, int *ErrClass, int *ErrNum)
{
    (void)ProcNum;
    if (check(UserSession, ErrClass, ErrNum)) return 0;
    if (Index < 0 || Index >= MAX_INDEX || Num < 0 || Num > SC_LEN) return fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum);
    strncpy(sc[Index], text, (size_t)Num);
    sc[Index][Num] = 0;
    return ok(ErrClass, ErrNum);
}

static short get_doubles(double *vars, short UserSession, short Index, short Num, double *Values, int *ErrClass, int *ErrNum)
{
    if (check(UserSession, ErrClass, ErrNum)) return 0;
    if (Index < 0 || Num < 1 || Index + Num > MAX_INDEX) return fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum);
    memcpy(Values, vars + Index, sizeof(double) * (size_t)Num);
    return ok(ErrClass, ErrNum);
}

static short set_doubles(double *vars, short UserSession, short Index, short Num, double *Values, int *ErrClass, int *ErrNum)
{
    if (check(UserSession, ErrClass, ErrNum)) return 0;
    if (Index < 0 || Num < 1 || Index + Num > MAX_INDEX) return fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum);
    memcpy(vars + Index, Values, sizeof(double) * (size_t)Num);
    return ok(ErrClass, ErrNum);
}

short GetVarE_C(short UserSession, short ProcNum, short Index, short *Num, double *Values, int *ErrClass, int *ErrNum)
{ (void)ProcNum; return get_doubles(e_vars, UserSession, Index, *Num, Values, ErrClass, ErrNum); }

short GetVarSN_C(short UserSession, short ProcNum, short Index, short *Num, double *Values, int *ErrClass, int *ErrNum)
{ (void)ProcNum; return get_doubles(sn_vars, UserSession, Index, *Num, Values, ErrClass, ErrNum); }

short SetVarE_C(short UserSession, short ProcNum, short Index, short Num, double *Values, int *ErrClass, int *ErrNum)
{ (void)ProcNum; return set_doubles(e_vars, UserSession, Index, Num, Values, ErrClass, ErrNum); }

short SetVarSN_C(short UserSession, short ProcNum, short Index, short Num, double *Value, int *ErrClass, int *ErrNum)
{ (void)ProcNum; return set_doubles(sn_vars, UserSession, Index, Num, Value, ErrClass, ErrNum); }

short SetProcessMode_C(short UserSession, short ProcNum, short Mode, int *ErrClass, int *ErrNum)
{
    if (check(UserSession, ErrClass, ErrNum)) return 0;
    if (ProcNum < 1 || ProcNum > MAX_PROC || Mode < 1 || Mode > 7) return fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum);
    proc_mode[ProcNum] = Mode;
    return ok(ErrClass, ErrNum);
}

short GetProcessStatus_C(short UserSession, short ProcNum, PROCDATA *NewMode, int *ErrClass, int *ErrNum)
{
    if (check(UserSession, ErrClass, ErrNum)) return 0;
    if (ProcNum < 1 || ProcNum > MAX_PROC) return fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum);
    NewMode->Mode = proc_mode[ProcNum];
    NewMode->status = IDLE;
    NewMode->substatus = 0;
    return ok(ErrClass, ErrNum);
}
