/* Stand-in for the motion card's Windows driver Mstep32.DLL: one card (card 0) kept in memory.
   Every move completes at once, except CONSTANT_SPEED, which leaves its axis running until it is
   stopped. Each call that commands the card writes one line to standard error, or appends it to
   the file that MSTEP32_LOG names. */
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>

/* The command counters, index 1 = X, 2 = Y, 3 = Z. Each move completes at once, so the position
   counters read the same. */
static int command[4];
static int running[4];

static void logline(const char *format, ...)
{
    const char *path = getenv("MSTEP32_LOG");
    FILE *f = path ? fopen(path, "a") : stderr;
    va_list args;
    if (!f)
        return;
    va_start(args, format);
    vfprintf(f, format, args);
    va_end(args);
    fputc('\n', f);
    if (f != stderr)
        fclose(f);
}

static void move(int axis, int pulses)
{
    if (axis < 1 || axis > 3)
        return;
    command[axis] += pulses;
}

static void set_axis(int axis, int value)
{
    if (axis < 1 || axis > 3)
        return;
    command[axis] = value;
}

/* The two axes of a plane: 1 = X and Y, 2 = X and Z, 3 = Y and Z. */
static void move_plane(int plane, int first, int second)
{
    move(plane == 3 ? 2 : 1, first);
    move(plane == 1 ? 2 : 3, second);
}

static void set_running(int axis, int on)
{
    if (axis >= 1 && axis <= 3)
        running[axis] = on;
}

static void stop_all(void)
{
    running[1] = running[2] = running[3] = 0;
}

void MSTEP3_INITIAL(void) { logline("MSTEP3_INITIAL"); }
void MSTEP3_END(void) { logline("MSTEP3_END"); }

unsigned char MSTEP3_REGISTRATION(unsigned char cardNo, int Address)
{
    logline("MSTEP3_REGISTRATION card=%d address=%d", cardNo, Address);
    return cardNo == 0;
}

void MSTEP3_SET_NC(unsigned char cardNo, unsigned char sw)
{
    logline("MSTEP3_SET_NC card=%d sw=%d", cardNo, sw);
}

void MSTEP3_SET_CONTROL_MODE(unsigned char cardNo, unsigned char X_mode, unsigned char Y_mode, unsigned char Z_mode)
{
    logline("MSTEP3_SET_CONTROL_MODE card=%d X_mode=%d Y_mode=%d Z_mode=%d", cardNo, X_mode, Y_mode, Z_mode);
}

void MSTEP3_SET_VAR(unsigned char cardNo, unsigned char set_DDA_cycle, unsigned char set_Acc_Dec,
                    int set_Low_Speed, int set_High_Speed, int set_arc_speed)
{
    logline("MSTEP3_SET_VAR card=%d DDA_cycle=%d Acc_Dec=%d Low_Speed=%d High_Speed=%d arc_speed=%d",
            cardNo, set_DDA_cycle, set_Acc_Dec, set_Low_Speed, set_High_Speed, set_arc_speed);
}

void MSTEP3_SET_DEFDIR(unsigned char cardNo, unsigned char defdirX, unsigned char defdirY, unsigned char defdirZ)
{
    logline("MSTEP3_SET_DEFDIR card=%d defdirX=%d defdirY=%d defdirZ=%d", cardNo, defdirX, defdirY, defdirZ);
}

void MSTEP3_SET_SERVO_ON(unsigned char cardNo, unsigned char sonX, unsigned char sonY, unsigned char sonZ)
{
    logline("MSTEP3_SET_SERVO_ON card=%d sonX=%d sonY=%d sonZ=%d", cardNo, sonX, sonY, sonZ);
}

void MSTEP3_RESET_SYSTEM(unsigned char cardNo)
{
    logline("MSTEP3_RESET_SYSTEM card=%d", cardNo);
    stop_all();
}

void MSTEP3_STOP_ALL(unsigned char cardNo)
{
    logline("MSTEP3_STOP_ALL card=%d", cardNo);
    stop_all();
}

void MSTEP3_STOP(unsigned char cardNo, unsigned char axis)
{
    logline("MSTEP3_STOP card=%d axis=%d", cardNo, axis);
    set_running(axis, 0);
}

void MSTEP3_DEC_STOP(unsigned char cardNo, unsigned char axis)
{
    logline("MSTEP3_DEC_STOP card=%d axis=%d", cardNo, axis);
    set_running(axis, 0);
}

void MSTEP3_CONSTANT_SPEED(unsigned char cardNo, unsigned char axis, unsigned char dir, int move_speed)
{
    logline("MSTEP3_CONSTANT_SPEED card=%d axis=%d dir=%d move_speed=%d", cardNo, axis, dir, move_speed);
    set_running(axis, 1);
}

unsigned char MSTEP3_IS_X_STOP(unsigned char cardNo) { return !running[1]; }
unsigned char MSTEP3_IS_Y_STOP(unsigned char cardNo) { return !running[2]; }
unsigned char MSTEP3_IS_Z_STOP(unsigned char cardNo) { return !running[3]; }
unsigned char MSTEP3_INTP_STOP(void) { return 0; }

void MSTEP3_WAIT_X(unsigned char cardNo) { logline("MSTEP3_WAIT_X card=%d", cardNo); }
void MSTEP3_WAIT_Y(unsigned char cardNo) { logline("MSTEP3_WAIT_Y card=%d", cardNo); }
void MSTEP3_WAIT_Z(unsigned char cardNo) { logline("MSTEP3_WAIT_Z card=%d", cardNo); }

void MSTEP3_PULSE_MOVE(unsigned char cardNo, unsigned char axis, int pulseN, int move_speed)
{
    logline("MSTEP3_PULSE_MOVE card=%d axis=%d pulseN=%d move_speed=%d", cardNo, axis, pulseN, move_speed);
    move(axis, pulseN);
}

void MSTEP3_INTP_PULSE(unsigned char cardNo, int XPulse, int YPulse, int ZPulse)
{
    logline("MSTEP3_INTP_PULSE card=%d XPulse=%d YPulse=%d ZPulse=%d", cardNo, XPulse, YPulse, ZPulse);
    move(1, XPulse);
    move(2, YPulse);
    move(3, ZPulse);
}

void MSTEP3_INTP_XYZ02(unsigned char cardNo, int x, int y, int z, int speed, unsigned char acc_mode)
{
    logline("MSTEP3_INTP_XYZ02 card=%d x=%d y=%d z=%d speed=%d acc_mode=%d", cardNo, x, y, z, speed, acc_mode);
    move(1, x);
    move(2, y);
    move(3, z);
}

void MSTEP3_INTP_LINE02(unsigned char cardNo, unsigned char plane, int x, int y, int speed, unsigned char acc_mode)
{
    logline("MSTEP3_INTP_LINE02 card=%d plane=%d x=%d y=%d speed=%d acc_mode=%d", cardNo, plane, x, y, speed, acc_mode);
    move_plane(plane, x, y);
}

void MSTEP3_INTP_CIRCLE02(unsigned char cardNo, unsigned char plane, int x, int y, unsigned char dir, int speed,
                          unsigned char acc_mode)
{
    /* A whole circle ends where it started. */
    logline("MSTEP3_INTP_CIRCLE02 card=%d plane=%d x=%d y=%d dir=%d speed=%d acc_mode=%d", cardNo, plane, x, y, dir,
            speed, acc_mode);
}

void MSTEP3_INTP_ARC02(unsigned char cardNo, unsigned char plane, int x, int y, int R, unsigned char dir, int speed,
                       unsigned char acc_mode)
{
    logline("MSTEP3_INTP_ARC02 card=%d plane=%d x=%d y=%d R=%d dir=%d speed=%d acc_mode=%d", cardNo, plane, x, y, R,
            dir, speed, acc_mode);
    move_plane(plane, x, y);
}

void MSTEP3_PRESET_POSITION(unsigned char cardNo, unsigned char axis, int preset_position)
{
    logline("MSTEP3_PRESET_POSITION card=%d axis=%d preset_position=%d", cardNo, axis, preset_position);
    set_axis(axis, preset_position);
}

void MSTEP3_BACK_HOME(unsigned char cardNo, unsigned char axis, unsigned char set_home_speed,
                      unsigned char set_search_speed)
{
    logline("MSTEP3_BACK_HOME card=%d axis=%d home_speed=%d search_speed=%d", cardNo, axis, set_home_speed,
            set_search_speed);
    set_axis(axis, 0);
}

void MSTEP3_BACK_HOME01(unsigned char cardNo, unsigned char axis, unsigned char set_home_speed)
{
    logline("MSTEP3_BACK_HOME01 card=%d axis=%d home_speed=%d", cardNo, axis, set_home_speed);
    set_axis(axis, 0);
}

void MSTEP3_DO(unsigned char cardNo, unsigned char ivalue)
{
    logline("MSTEP3_DO card=%d value=%d", cardNo, ivalue);
}

/* Inputs are active low: with no input active every bit reads 1. */
unsigned char MSTEP3_DI(unsigned char cardNo) { return 0xFF; }
unsigned char MSTEP3_MSC(unsigned char cardNo) { return 0xFF; }
unsigned char MSTEP3_GET_LIMIT(unsigned char cardNo) { return 0xFF; }
/* P1: /Xl, /Yl and /Zl (bits 1 to 3) are active low, C1 to C3 (bits 4 to 6) active high. */
unsigned char MSTEP3_GET_P1(unsigned char cardNo) { return 0x0E; }
void MSTEP3_GET_CARD(unsigned char cardNo) {}

int MSTEP3_GET_XC(unsigned char cardNo) { return command[1]; }
int MSTEP3_GET_XP(unsigned char cardNo) { return command[1]; }
int MSTEP3_GET_YC(unsigned char cardNo) { return command[2]; }
int MSTEP3_GET_YP(unsigned char cardNo) { return command[2]; }
int MSTEP3_GET_ZC(unsigned char cardNo) { return command[3]; }
int MSTEP3_GET_ZP(unsigned char cardNo) { return command[3]; }
